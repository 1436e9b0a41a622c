Imports Radio_App.My

''' <summary>The rules that the program's work rests on: ranges, fallbacks, locks and outcomes.</summary>
Public Class RuleTests
    Inherits ProgramTest

    <Test>
    Public Sub VolumeIconRangesInBothWindows()
        Radio.Show()
        Mini.Show()
        ' Slider value to icon width: the ends 0 and 100, and values on each side of the 33/34 and
        ' 66/67 boundaries.
        Dim widths As New Dictionary(Of Integer, Integer) From {{0, 16}, {33, 18}, {34, 20}, {66, 20}, {67, 22}, {100, 22}}
        For Each window In {Tuple.Create(Radio.Slider1, Radio.PictureBox1), Tuple.Create(Mini.Slider1, Mini.PictureBox1)}
            For Each volume In widths.Keys
                window.Item1.Value = volume
                ' The message names the form and the value, so a failing case identifies itself.
                Assert.That(window.Item2.Image.Width, [Is].EqualTo(widths(volume)), window.Item1.FindForm().Name & " at " & volume)
            Next
        Next
    End Sub

    <Test>
    Public Sub StartWithNothingSavedPlaysXfmLondonAndNoDefaultStationPlaysNothing()
        Radio.Show()
        Assert.That(Radio.AxWindowsMediaPlayer1.Text, [Is].EqualTo("Playing: " & JobTests.XfmLondon))
        MyProject.Forms.Radio = Nothing
        ' cb29 stands for no default station; the fresh window's player gets an empty address.
        MySettings.Default.cb29 = True
        Radio.Show()
        Assert.That(Radio.AxWindowsMediaPlayer1.Text, [Is].EqualTo("Stopped: "))
    End Sub

    <Test>
    Public Sub StationOptionsLockResetAndDefault()
        Options.Show()
        ' Finds each of the 29 boxes by name anywhere under the group panel; Single throws if a
        ' name is missing or appears twice.
        Dim boxes = Enumerable.Range(1, 29).Select(Function(n) CType(Options.GroupPanel1.Controls.Find("CheckBoxX" & n, True).Single(), CheckBox)).ToList()
        ' These are functions, so each call reads the boxes' current state.
        Dim checkedOnes = Function() boxes.Where(Function(b) b.Checked).Select(Function(b) b.Name).ToList()
        Dim enabledOnes = Function() boxes.Where(Function(b) b.Enabled).Select(Function(b) b.Name).ToList()
        Assert.That(checkedOnes(), [Is].EqualTo({"CheckBoxX28"}), "nothing saved opens on XFM London")
        Assert.That(enabledOnes(), [Is].EqualTo({"CheckBoxX28"}))

        Options.ButtonX1.PerformClick()
        Assert.That(checkedOnes(), [Is].Empty, "Reset All clears")
        Assert.That(enabledOnes().Count, [Is].EqualTo(29), "Reset All frees")

        ' The list is zero-based and starts at box 1, so index 11 is CheckBoxX12.
        boxes(11).Checked = True
        Assert.That(enabledOnes(), [Is].EqualTo({"CheckBoxX12"}), "a pick locks the others")

        Options.ButtonX2.PerformClick()
        Assert.That(checkedOnes(), [Is].EqualTo({"CheckBoxX28"}), "Default selects XFM London alone")
        Assert.That(enabledOnes(), [Is].EqualTo({"CheckBoxX28"}))

        Options.ButtonX1.PerformClick()
        Options.Close()
        ' Reset All followed by closing leaves every stored flag false, cb29 included.
        Assert.That(Enumerable.Range(1, 29).Any(Function(n) CBool(MySettings.Default("cb" & n))), [Is].False, "Reset All stores no station")
    End Sub

    <Test>
    Public Sub MiniGenreHeadersChangeNothing()
        Radio.Show()
        Mini.Show()
        ' Genre headers sit among the stations; choosing one keeps the current station playing.
        Mini.ComboBox1.SelectedItem = "---Rock---"
        Assert.That(Mini.AxWindowsMediaPlayer1.Text, [Is].EqualTo("Playing: " & JobTests.XfmLondon))
    End Sub

    <Test>
    Public Sub UpdateChecksReportOrOfferAsTheServedVersionAsks()
        Mini.Show()
        Mini.CheckForUpdatesToolStripMenuItem.PerformClick()
        Assert.That(Answer("OK"), [Is].EqualTo({"You have the latest version."}))

        ' The server reads the file afresh on each request, so the next check sees this version;
        ' teardown writes the program's own version back.
        UpdateServerSetup.ServeVersion("99.0.0.0")
        Dim offer As String = "There is an update avalible. These updates are typically updated radio stations and bug fixes. Do you want to download?"
        ' A fresh main window runs the launch check, which now offers the update; answering No
        ' brings a second box.
        Radio.Show()
        Assert.That(Answer("No", "OK"), [Is].EqualTo({offer, "Another time then."}), "the launch check")
        For Each item In {Radio.CheckForUpdatesToolStripMenuItem, Mini.CheckForUpdatesToolStripMenuItem}
            item.PerformClick()
            Assert.That(Answer("No", "OK"), [Is].EqualTo({offer, "Another time then."}), item.Name)
        Next
    End Sub
End Class
