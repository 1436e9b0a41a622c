Imports System.Net
Imports Radio_App.My

''' <summary>One test for each thing the program does, through its own windows, menus and buttons.</summary>
Public Class JobTests
    Inherits ProgramTest

    Public Const XfmLondon As String = "http://www.internet-radio.org.uk/tools/playlistgenerator/?u=http://media-ice.musicradio.com/XFMMP3&t=.m3u"
    Const AanClassicRock As String = "http://euro1.reliastream.com/tunein.php/aanclassicrock/playlist.asx"
    Const KcsmJazz As String = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://216.218.147.60:8240/listen.pls&t=.m3u"
    Const TheBeatles As String = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://www.beatlesradio.com:8000/listen.pls&t=.m3u"
    Const ZenRadio As String = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://zenradio.fr:8800/listen.pls&t=.m3u"

    <Test>
    Public Sub StartPlaysTheSavedDefaultStation()
        ' Settings are reset before each test, so cb5 is the only saved pick when start-up reads
        ' it; the asserts tie cb5 to AanClassicRock in the Rock genre.
        MySettings.Default.cb5 = True
        ' The action runs inside the program's message loop, and the window is closed when it
        ' ends, so values are copied to these locals there and asserted only after RunProgram
        ' returns.
        Dim url As String = Nothing, genre As String = Nothing, station As Object = Nothing, loaded As String = Nothing
        Dim iconWidth As Integer, boxes As Integer
        RunProgram(Sub()
                       url = Radio.AxWindowsMediaPlayer1.Text
                       genre = Radio.ComboBox1.Text
                       station = Radio.ListBox1.SelectedItem
                       loaded = Radio.LabelX1.Text
                       iconWidth = Radio.PictureBox1.Image.Width
                       Pump(1500)
                       boxes = MessageBoxes().Count
                   End Sub)
        Assert.That(url, [Is].EqualTo("Playing: " & AanClassicRock))
        Assert.That(genre, [Is].EqualTo("Rock"))
        Assert.That(station, [Is].EqualTo("AAN CLASSIC ROCK"))
        Assert.That(loaded, [Is].Not.Empty)
        ' The slider starts at 50, inside the 34 to 66 range that RuleTests maps to width 20.
        Assert.That(iconWidth, [Is].EqualTo(20), "medium volume icon for the slider's 50")
        Assert.That(boxes, [Is].EqualTo(0), "the launch update check stays silent")
    End Sub

    <Test>
    Public Sub GenreBoxListsItsStationsAndTheListPlaysOne()
        Radio.Show()
        ' Setting SelectedItem raises the selection change that refills ListBox1 with that genre's
        ' stations, in order.
        Radio.ComboBox1.SelectedItem = "Jazz"
        Assert.That(Radio.ListBox1.Items, [Is].EqualTo(New String() {"Radio Jazz", "KCSM Jazz91", "The Penthouse"}))
        ' Index 1 is the second station in the list just checked.
        Radio.ListBox1.SelectedIndex = 1
        ' URL gives back the bare address, without the state prefix that Text carries.
        Assert.That(Radio.AxWindowsMediaPlayer1.URL, [Is].EqualTo(KcsmJazz))
    End Sub

    <Test>
    Public Sub ChangeStationMenuPlaysTheStation()
        Radio.Show()
        ' Each top-level item is a genre submenu; Cast throws if any item is not a
        ' ToolStripMenuItem.
        Dim genres = Radio.ChangeStationToolStripMenuItem.DropDownItems.Cast(Of ToolStripMenuItem)()
        ' All genres hold 28 stations between them; the options window has one more box, cb29,
        ' which RuleTests shows stands for no default station.
        Assert.That(genres.Sum(Function(g) g.DropDownItems.Count), [Is].EqualTo(28))
        Dim assorted = genres.Single(Function(g) g.Text = "Assorted")
        ' Single throws unless exactly one entry has this text.
        assorted.DropDownItems.Cast(Of ToolStripItem)().Single(Function(i) i.Text = "The Beatles").PerformClick()
        Assert.That(Radio.AxWindowsMediaPlayer1.URL, [Is].EqualTo(TheBeatles))
    End Sub

    <Test>
    Public Sub PlayPauseAndStopInBothWindows()
        Radio.Show()
        Radio.ButtonX2.PerformClick()
        Assert.That(Radio.AxWindowsMediaPlayer1.Text, [Is].EqualTo("Paused: " & XfmLondon))
        Radio.ButtonX3.PerformClick()
        Assert.That(Radio.AxWindowsMediaPlayer1.Text, [Is].EqualTo("Playing: " & XfmLondon))
        ' A visual is shown first so that the stop can be seen to hide PictureBox3.
        Radio.Visual1ToolStripMenuItem.PerformClick()
        Radio.ButtonX1.PerformClick()
        ' Stop keeps the address; only the state word changes.
        Assert.That(Radio.AxWindowsMediaPlayer1.Text, [Is].EqualTo("Stopped: " & XfmLondon))
        Assert.That(Radio.PictureBox3.Visible, [Is].False)

        Mini.Show()
        ' Mini's player must already be playing the same address after Show, or this pause would
        ' change nothing.
        Mini.ButtonX2.PerformClick()
        Assert.That(Mini.AxWindowsMediaPlayer1.Text, [Is].EqualTo("Paused: " & XfmLondon))
        Mini.ButtonX3.PerformClick()
        Assert.That(Mini.AxWindowsMediaPlayer1.Text, [Is].EqualTo("Playing: " & XfmLondon))
        Mini.ButtonX1.PerformClick()
        Assert.That(Mini.AxWindowsMediaPlayer1.Text, [Is].EqualTo("Stopped: " & XfmLondon))
    End Sub

    <Test>
    Public Sub TypedStreamAddressPlays()
        Radio.Show()
        Radio.TextBoxX1.Text = "http://localhost:8000/stream.mp3"
        Radio.ButtonX4.PerformClick()
        Assert.That(Radio.AxWindowsMediaPlayer1.Text, [Is].EqualTo("Playing: http://localhost:8000/stream.mp3"))
    End Sub

    <Test>
    Public Sub VolumeSlidersSetThePlayersVolume()
        Radio.Show()
        ' 20 falls in the range RuleTests maps to width 18; the value is passed to the player's
        ' volume unchanged.
        Radio.Slider1.Value = 20
        Assert.That(Radio.AxWindowsMediaPlayer1.settings.volume, [Is].EqualTo(20))
        Assert.That(Radio.PictureBox1.Image.Width, [Is].EqualTo(18), "low volume icon")
        Mini.Show()
        ' 80 falls in the 67 to 100 range, width 22.
        Mini.Slider1.Value = 80
        Assert.That(Mini.AxWindowsMediaPlayer1.settings.volume, [Is].EqualTo(80))
        Assert.That(Mini.PictureBox1.Image.Width, [Is].EqualTo(22), "high volume icon")
    End Sub

    <Test>
    Public Sub VisualMenuShowsEachVisual()
        Radio.Show()
        Dim shown As New List(Of Integer)
        ' Each item is clicked while another visual is showing, so every one must turn PictureBox3
        ' visible on its own.
        For Each item In {Radio.Visual1ToolStripMenuItem, Radio.Visual2ToolStripMenuItem, Radio.Visual3ToolStripMenuItem, Radio.Visual4ToolStripMenuItem}
            item.PerformClick()
            Assert.That(Radio.PictureBox3.Visible, [Is].True)
            shown.Add(Radio.PictureBox3.Image.Width)
        Next
        ' The widths are not in menu order: the third item's image is wider than the fourth's, as
        ' the names in the message record.
        Assert.That(shown, [Is].EqualTo(New Integer() {40, 41, 43, 42}), "video2, video4, video6, video5")
        Radio.NoVisualsToolStripMenuItem.PerformClick()
        Assert.That(Radio.PictureBox3.Visible, [Is].False)
    End Sub

    <Test>
    Public Sub WindowSizeResetsAndThePlayerPanelScales()
        Radio.Show()
        ' A width of 1000 is the base; at 1500 Panel2 must be half as wide again, give or take one
        ' for rounding. For example, 600 would become 900.
        Radio.Size = New Size(1000, 631)
        Dim panelWidth As Integer = Radio.Panel2.Width
        Radio.Size = New Size(1500, 631)
        Assert.That(Radio.Panel2.Width, [Is].EqualTo(CInt(panelWidth * 1.5)).Within(1))
        ' Maximized first, so the reset must also return the window to Normal for the size to
        ' hold.
        Radio.WindowState = FormWindowState.Maximized
        Radio.ResetToOriginalSizeToolStripMenuItem.PerformClick()
        Assert.That(Radio.WindowState, [Is].EqualTo(FormWindowState.Normal))
        Assert.That(Radio.Size, [Is].EqualTo(New Size(810, 631)))
    End Sub

    <Test>
    Public Sub ChosenDefaultStationPlaysAtTheNextStart()
        Radio.Show()
        Radio.ChangeDefaultStationToolStripMenuItem.PerformClick()
        Assert.That(Options.Visible, [Is].True)
        ' Checking box 24 picks TheBeatles and disables the other boxes; box 28 is checked as one
        ' sample.
        Options.CheckBoxX24.Checked = True
        Assert.That(Options.CheckBoxX28.Enabled, [Is].False, "the other stations are locked")
        ' Closing the options window writes the pick into MySettings.Default.
        Options.Close()
        Assert.That(MySettings.Default.cb24, [Is].True)
        ' Setting the default instance to Nothing disposes it, and the next access builds a fresh
        ' window whose start-up reads the saved pick.
        MyProject.Forms.Radio = Nothing
        Radio.Show()
        Assert.That(Radio.AxWindowsMediaPlayer1.URL, [Is].EqualTo(TheBeatles))
    End Sub

    <Test>
    Public Sub TrayModeMutesRestoresAndExits()
        Radio.Show()
        Radio.MoveToTrayToolStripMenuItem.PerformClick()
        Assert.That(Radio.Visible, [Is].False)
        Assert.That(Radio.NotifyIcon1.Visible, [Is].True)
        ' The tray menu swaps Mute and Unmute. Available is read rather than Visible because
        ' Visible reports False while the menu is not on screen.
        Radio.MuteToolStripMenuItem.PerformClick()
        Assert.That(Radio.AxWindowsMediaPlayer1.settings.mute, [Is].True)
        Assert.That({Radio.MuteToolStripMenuItem.Available, Radio.UnmuteToolStripMenuItem.Available}, [Is].EqualTo({False, True}))
        Radio.UnmuteToolStripMenuItem.PerformClick()
        Assert.That(Radio.AxWindowsMediaPlayer1.settings.mute, [Is].False)
        Assert.That({Radio.MuteToolStripMenuItem.Available, Radio.UnmuteToolStripMenuItem.Available}, [Is].EqualTo({True, False}))
        Radio.ShowToolStripMenuItem.PerformClick()
        Assert.That(Radio.Visible, [Is].True)
        Assert.That(Radio.NotifyIcon1.Visible, [Is].False)

        ' After Exit the Radio property would hand out a new instance, so the original is kept to
        ' check that it was disposed.
        Dim window As Radio_App.Radio = Radio
        window.MoveToTrayToolStripMenuItem.PerformClick()
        ' NotifyIcon offers no public way to raise a double click, so its non-public handler is
        ' invoked with a left-button, two-click event.
        GetType(NotifyIcon).GetMethod("OnMouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(window.NotifyIcon1, {New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)})
        Assert.That(window.Visible, [Is].True)
        window.ExitToolStripMenuItem.PerformClick()
        Assert.That(window.IsDisposed, [Is].True)
    End Sub

    <Test>
    Public Sub CheckForUpdatesReportsTheLatestVersion()
        Radio.Show()
        Radio.CheclForUpdatesToolStripMenuItem.PerformClick()
        Assert.That(Answer("OK"), [Is].EqualTo({"You have the latest version."}))

        ' With the update server out of reach, mini's check says so and the program goes on.
        Dim proxy As IWebProxy = WebRequest.DefaultWebProxy
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & UpdateServerSetup.FreePort())
        Try
            Mini.Show()
            Mini.CheckForUpdatesToolStripMenuItem.PerformClick()
            ' Only the count is checked: one box, answered with OK, whatever its wording.
            Assert.That(Answer("OK"), Has.Length.EqualTo(1))
        Finally
            WebRequest.DefaultWebProxy = proxy
        End Try
        Assert.That(Mini.Visible, [Is].True)
    End Sub

    <Test>
    Public Sub MiniModeTakesTheStationAndHandsItBack()
        Radio.Show()
        ' The item is added by its display name; selecting it plays the address the program maps
        ' to that name.
        Radio.ListBox1.Items.Add("KCSM Jazz91")
        Radio.ListBox1.SelectedIndex = 0
        ' The switch hands the station to Mini, hides the main window and stops its player while
        ' keeping the address.
        Radio.SwitchToMiniModeToolStripMenuItem.PerformClick()
        Assert.That(Mini.AxWindowsMediaPlayer1.Text, [Is].EqualTo("Playing: " & KcsmJazz))
        Assert.That(Radio.Visible, [Is].False)
        Assert.That(Radio.AxWindowsMediaPlayer1.Text, [Is].EqualTo("Stopped: " & KcsmJazz))

        ' Mini's box lists stations by name, so a selection plays at once.
        Mini.ComboBox1.SelectedItem = "Zen Radio"
        Assert.That(Mini.AxWindowsMediaPlayer1.Text, [Is].EqualTo("Playing: " & ZenRadio))
        ' Switching back hands Mini's current station to the main window, not the one it had
        ' before.
        Mini.SwitchToNormalModeToolStripMenuItem.PerformClick()
        Assert.That(Radio.Visible, [Is].True)
        Assert.That(Radio.AxWindowsMediaPlayer1.Text, [Is].EqualTo("Playing: " & ZenRadio))

        ' Both windows are held directly, because Exit disposes them and the properties would then
        ' build new ones.
        Dim main As Radio_App.Radio = Radio
        main.SwitchToMiniModeToolStripMenuItem.PerformClick()
        Dim modeWindow As Radio_App.mini = Mini
        modeWindow.ExitToolStripMenuItem.PerformClick()
        Assert.That(modeWindow.IsDisposed, [Is].True)
        Assert.That(main.IsDisposed, [Is].True)
    End Sub

    <Test>
    Public Sub AboutOpensFromBothWindows()
        Radio.Show()
        Radio.AboutToolStripMenuItem.PerformClick()
        Assert.That(MyProject.Forms.about.Visible, [Is].True)
        ' Closing disposes the about window, so Mini's item must open a new one.
        MyProject.Forms.about.Close()
        Mini.Show()
        Mini.AboutToolStripMenuItem.PerformClick()
        Assert.That(MyProject.Forms.about.Visible, [Is].True)
    End Sub

    <Test>
    Public Sub CloseEndsTheProgramWithItsWindowsAndSavesTheSettings()
        Dim windows As Form() = Nothing
        RunProgram(Sub()
                       Radio.ChangeDefaultStationToolStripMenuItem.PerformClick()
                       Options.CheckBoxX7.Checked = True
                       Radio.AboutToolStripMenuItem.PerformClick()
                       Mini.Show()
                       ' The four instances are captured while they are open, because after the
                       ' close the properties would create new ones.
                       windows = {Radio, Options, MyProject.Forms.about, Mini}
                       Radio.CloseToolStripMenuItem.PerformClick()
                   End Sub)
        Assert.That(windows.Select(Function(f) f.IsDisposed), [Is].All.True)
        ' A new MySettings instance loads the stored values, not the in-memory Default, so this
        ' shows cb7 was written out at exit.
        Assert.That(New MySettings().cb7, [Is].True, "saved on exit")
    End Sub
End Class
