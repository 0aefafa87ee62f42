Imports System.Diagnostics
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports System.Threading

' wrscon.txt is relative and the working directory belongs to the whole process.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test drives a real Form1 through controls looked up by Name and checks wrscon.txt in the
''' current directory. StartIn gives every test its own empty folder, so no settings file carries
''' over from an earlier test.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' These are the URLs the assertions expect at station 1 (Live9) and at station 381 (M290). The
    ''' step buttons wrap between these two stations.
    ''' </summary>
    Private Const Live9 As String = "http://www.live9.fr/ecoute/192.m3u"
    Private Const M290 As String = "http://www.m2radio.fr/pls/m290.m3u"
    ''' <summary>
    ''' The title is expected after the window is restored. The leading space is part of the
    ''' expected text.
    ''' </summary>
    Private Const Title As String = " Français lecteur de radio Accueil"

    ''' <summary>
    ''' A random name under the temp path gives a new, empty directory on each call. The directory
    ''' is never deleted afterwards.
    ''' </summary>
    Private Shared Function NewFolder() As String
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ' Starts Form1 as the program does, in a fresh working directory holding these settings lines.
    Private Shared Function StartIn(ParamArray lines() As String) As Form1
        ' The directory must change before Form1 is constructed, because the form opens wrscon.txt
        ' by a relative path. With no lines, no file is written, so the form behaves as on a first
        ' start.
        Directory.SetCurrentDirectory(NewFolder())
        If lines.Length > 0 Then File.WriteAllLines("wrscon.txt", lines)
        Dim form As New Form1()
        ' Show raises Load, which reads and rewrites the settings. Every assertion after StartIn
        ' relies on that having already happened.
        form.Show()
        Return form
    End Function

    ' Eleven empty presets, then the station and the volume.
    Private Shared Function Settings(ByVal station As String, ByVal volume As String) As String()
        Return Enumerable.Repeat("0", 11).Concat({station, volume}).ToArray()
    End Function

    Private Shared Sub Press(ByVal form As Form1, ParamArray names() As String)
        For Each name In names
            ' CType throws if the named control is missing or is not a Button. PerformClick runs
            ' the click handler synchronously, so its effects are visible as soon as the call
            ' returns.
            CType(form.Controls(name), Button).PerformClick()
        Next
    End Sub

    ''' <summary>
    ''' Controls are pressed without a message loop, so this loop processes timer ticks and
    ''' window-state messages on the test thread for the given time. The 5 ms sleep keeps it from
    ''' spinning.
    ''' </summary>
    Private Shared Sub Pump(ByVal milliseconds As Integer)
        Dim clock = Stopwatch.StartNew()
        While clock.ElapsedMilliseconds < milliseconds
            Application.DoEvents()
            Thread.Sleep(5)
        End While
    End Sub

    Private Shared Function Player(ByVal form As Form1) As AxWMPLib.AxWindowsMediaPlayer
        Return CType(form.Controls("AxWindowsMediaPlayer1"), AxWMPLib.AxWindowsMediaPlayer)
    End Function

    ''' <summary>
    ''' Label1 reads like " -- (190) ...". "(" sits at index 4, so the number starts at 5 and its
    ''' length is IndexOf(")") - 5. For that text, 8 - 5 = 3, which gives "190".
    ''' </summary>
    Private Shared Function Shown(ByVal form As Form1) As Integer
        Dim text = form.Controls("Label1").Text
        Return CInt(text.Substring(5, text.IndexOf(")"c) - 5))
    End Function

    Private Shared Function Width(ByVal form As Form1, ByVal name As String) As Integer
        Return form.Controls(name).Width
    End Function

    <Fact>
    Public Sub FirstStartWritesDefaultsAndPlaysTheShownStation()
        Using form = StartIn()
            ' With no file present, station "0" and volume "50" are written. The form still plays
            ' a real station, which is the one Label1 shows.
            Assert.Equal(Settings("0", "50"), File.ReadAllLines("wrscon.txt"))
            ' staturl is private, so it is read by reflection. It is indexed directly by the
            ' station number that Label1 shows.
            Dim urls = CType(GetType(Form1).GetField("staturl", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form), String())
            Assert.Equal(urls(Shown(form)), Player(form).URL)
            Assert.StartsWith("http", Player(form).URL)
            Assert.Equal(50, Player(form).settings.volume)
        End Using
    End Sub

    <Fact>
    Public Sub LaterStartReadsPresetsStationAndVolumeBack()
        Dim lines = Settings("190", "40")
        ' Index 1 is the preset that Button2 recalls, as the press further on shows.
        lines(1) = "7"
        Using form = StartIn(lines)
            Assert.Equal(" -- (190) MFM Flashback - La F", form.Controls("Label1").Text)
            Assert.Equal("http://mfm-wr4.ice.infomaniak.ch/playlists/mfm-wr4-64.mp3.m3u", Player(form).URL)
            Assert.Equal(40, Player(form).settings.volume)
            ' The expected bar widths are 85 for station 190, 170 for 381 and 1 for 1. PictureBox1
            ' is expected at 24 for volume 40, 33 for 55, 27 for 45 and 0 for 0.
            Assert.Equal(85, Width(form, "PictureBox2"))
            Assert.Equal(24, Width(form, "PictureBox1"))
            Press(form, "Button2")
            Assert.Equal(7, Shown(form))
            Assert.Equal("http://www.tv-radio.com/station/le_mouv_mp3/le_mouv_mp3-128k.m3u", Player(form).URL)
        End Using
    End Sub

    <Fact>
    Public Sub StepsWrapAroundAndEveryFifthPressSaves()
        Using form = StartIn(Settings("381", "50"))
            ' Button16 steps up from 381 and wraps to 1. Button15 steps down from 1 and wraps back
            ' to 381.
            Press(form, "Button16")
            Assert.Equal(1, Shown(form))
            Assert.Equal(Live9, Player(form).URL)
            Assert.Equal(1, Width(form, "PictureBox2"))
            Press(form, "Button15")
            Assert.Equal(381, Shown(form))
            Assert.Equal(M290, Player(form).URL)
            Assert.Equal(170, Width(form, "PictureBox2"))
            ' This is the fourth press, counting volume presses, so the file still holds the
            ' starting values. The fifth press writes 381 along with the volume of 55 that
            ' Button18 set.
            Press(form, "Button18", "Button16")
            Assert.Equal(Settings("381", "50"), File.ReadAllLines("wrscon.txt"))
            Press(form, "Button15")
            Assert.Equal(Settings("381", "55"), File.ReadAllLines("wrscon.txt"))
        End Using
    End Sub

    <Fact>
    Public Sub VolumeButtonsMoveThePlayerAndTheBar()
        Using form = StartIn()
            Press(form, "Button18")
            Assert.Equal(55, Player(form).settings.volume)
            Assert.Equal(33, Width(form, "PictureBox1"))
            Press(form, "Button17", "Button17")
            Assert.Equal(45, Player(form).settings.volume)
            Assert.Equal(27, Width(form, "PictureBox1"))
        End Using
    End Sub

    <Fact>
    Public Sub StoreModeStoresThePlayingStationAndPresetsRecallIt()
        Using form = StartIn(Settings("381", "50"))
            Dim indicator = form.Controls("PictureBox3")
            ' Button12 turns store mode on, and PictureBox3 shows it. Button3 then writes the
            ' playing station to line index 2 and clears the mode.
            Press(form, "Button12")
            Assert.True(indicator.Visible)
            Press(form, "Button3")
            Assert.False(indicator.Visible)
            Assert.Equal("381", File.ReadAllLines("wrscon.txt")(2))
            ' Preset index 3 is still "0", and recalling it leaves the playing station unchanged.
            Press(form, "Button16", "Button4")
            Assert.Equal(Live9, Player(form).URL)
            Press(form, "Button3")
            Assert.Equal(381, Shown(form))
            Assert.Equal(M290, Player(form).URL)
            ' Stepping clears store mode. The file written afterwards keeps index 3 at "0", so
            ' Button5 stored nothing.
            Press(form, "Button12", "Button16")
            Assert.False(indicator.Visible)
            Press(form, "Button5")
            Assert.Equal(Settings("1", "50").Select(Function(line, i) If(i = 2, "381", line)), File.ReadAllLines("wrscon.txt"))
        End Using
    End Sub

    <Fact>
    Public Sub MinimizedTitleScrollsWithTheNameAndRestoredTitleComesBack()
        Using form = StartIn(Settings("1", "50"))
            ' Button13 minimizes the window. Each 600 ms pump gives the timer time to copy Label1
            ' into the title, or to put the title back.
            Press(form, "Button13")
            Assert.Equal(FormWindowState.Minimized, form.WindowState)
            Pump(600)
            Assert.Equal(form.Controls("Label1").Text, form.Text)
            form.WindowState = FormWindowState.Normal
            Pump(600)
            Assert.Equal(Title, form.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TimerShowsClockDateAndScrollsTheNameOneCharacterATick()
        Dim copy = " -- (1) Live9 - La France"
        ' copy is 25 characters long, so padded is 129. The widest window, at position 100, spans
        ' indexes 99 to 128, and 99 - 24 = 75 is three whole copies.
        Dim padded = String.Concat(Enumerable.Repeat(copy, 5)) & " -- "
        ' After the window at 99 the wrap goes on from 25, the characters the window at 100 would
        ' hold, so no tick shows the same window twice.
        Dim expected = Enumerable.Range(1, 99).Concat(Enumerable.Range(25, 3)).Select(Function(p) padded.Substring(p - 1, 30)).ToList()
        Using form = StartIn(Settings("1", "50"))
            Dim label1 = form.Controls("Label1")
            Dim seen As New List(Of String)
            ' Timer1 is a non-public property. This handler is attached after the form's own
            ' handler, so it records Label1 after each tick has updated it.
            Dim timer1 = CType(GetType(Form1).GetProperty("Timer1", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form), System.Windows.Forms.Timer)
            AddHandler timer1.Tick, Sub() seen.Add(label1.Text)
            Dim clock = Stopwatch.StartNew()
            ' The 60 second cap ends the loop even if ticks stop, and the comparison below then
            ' fails.
            While seen.Count < expected.Count AndAlso clock.ElapsedMilliseconds < 60000
                Application.DoEvents()
                Thread.Sleep(5)
            End While
            Assert.Equal(expected, seen)
            ' The array is indexed by DayOfWeek, where Sunday is 0. CStr(Today) uses the current
            ' culture's date format.
            Dim days = {"DIM ", "LUN ", "MAR ", "MER ", "JEU ", "VEN ", "SAM "}
            Assert.Equal(days(Today.DayOfWeek) & CStr(Today), form.Controls("Label3").Text)
            Assert.InRange((Now.TimeOfDay - CDate(form.Controls("Label2").Text).TimeOfDay).TotalSeconds, 0, 2)
        End Using
    End Sub

    <Fact>
    Public Sub CloseBoxWritesTheSettingsOfThatMoment()
        ' Using is not needed here because Close disposes the form. Closing writes the settings:
        ' volume 60 after two 5-step increases from 50.
        Dim form = StartIn(Settings("1", "50"))
        Press(form, "Button18", "Button18")
        form.Close()
        Assert.Equal(Settings("1", "60"), File.ReadAllLines("wrscon.txt"))
    End Sub

    <Fact>
    Public Sub SettingsThatAreWordsOrOutOfRangeStartOnARandomStationWithEmptyPresets()
        ' "382" at index 0 and as the station is one past 381, and the other values are words. The
        ' assertions expect a random station, volume 0, the words written back as "0", and the 382
        ' preset kept but recalling nothing.
        Dim lines = Enumerable.Repeat("word", 11).Concat({"382", "loud"}).ToArray()
        lines(0) = "382"
        Using form = StartIn(lines)
            Dim station = Shown(form)
            Assert.InRange(station, 1, 381)
            Assert.Equal(0, Player(form).settings.volume)
            Assert.Equal(0, Width(form, "PictureBox1"))
            Dim playing = Player(form).URL
            Press(form, "Button1", "Button2")
            Assert.Equal(playing, Player(form).URL)
            Assert.Equal(Settings(station.ToString(), "0").Select(Function(line, i) If(i = 0, "382", line)), File.ReadAllLines("wrscon.txt"))
        End Using
    End Sub

    ' End stops the whole process, so Quit is clicked in the built program, run by mono on its own.
    <Fact>
    Public Sub QuitButtonWritesTheSettingsAndEndsTheProgram()
        Dim folder = NewFolder()
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "FrancaislecteurderadioAccueil.exe")
        ' The executable path is quoted in case it contains spaces. The working directory is the
        ' new folder, so the program reads and writes wrscon.txt there.
        Dim start As New ProcessStartInfo("mono", """" & exe & """") With {.WorkingDirectory = folder, .UseShellExecute = False}
        Using program = Process.Start(start)
            ' With --sync, xdotool waits until a matching window exists. The first id it prints is
            ' used.
            Dim window = Run("xdotool", "search --sync --name ""lecteur de radio Accueil""").Split(ControlChars.Lf)(0)
            ' Form1_Load has run once it has written the settings; they are removed to see Quit write them.
            SpinWait.SpinUntil(Function() File.Exists(Path.Combine(folder, "wrscon.txt")), 10000)
            ' The extra second keeps the delete from racing the program while it is still writing
            ' the file.
            Thread.Sleep(1000)
            File.Delete(Path.Combine(folder, "wrscon.txt"))
            ' Button14 is the control furthest to the bottom right of the window.
            Dim button = Regex.Matches(Run("xwininfo", "-tree -id " & window), "(\d+)x(\d+)\+-?\d+\+-?\d+\s+\+(-?\d+)\+(-?\d+)").Cast(Of Match)().
                Select(Function(m) m.Groups.Cast(Of Group)().Skip(1).Select(Function(g) CInt(g.Value)).ToArray()).
                OrderBy(Function(g) g(2) + g(3)).Last()
            ' The click lands at the button's centre, using integer halves of its width and
            ' height.
            Run("xdotool", String.Format("mousemove {0} {1} click 1", button(2) + button(0) \ 2, button(3) + button(1) \ 2))
            Assert.True(program.WaitForExit(10000))
            Assert.Equal(0, program.ExitCode)
        End Using
        ' Quit must recreate the deleted file with all 13 lines.
        Assert.Equal(13, File.ReadAllLines(Path.Combine(folder, "wrscon.txt")).Length)
    End Sub

    ''' <summary>
    ''' Standard output is read to the end before WaitForExit, so a full pipe cannot block both
    ''' processes. Trim drops the trailing newline.
    ''' </summary>
    Private Shared Function Run(ByVal command As String, ByVal arguments As String) As String
        Dim start As New ProcessStartInfo(command, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using tool = Process.Start(start)
            Dim output = tool.StandardOutput.ReadToEnd()
            tool.WaitForExit()
            Return output.Trim()
        End Using
    End Function

End Class
