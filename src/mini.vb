' Runs a compact player window that takes over the stream from the Radio form and hands it back
' when it closes. On load it copies Radio's media player URL into its own player. On close it
' stops its own player, copies its URL back to Radio and starts Radio playing, so a station chosen
' here carries over. The combo box maps station names to stream URLs, the slider drives the volume
' and the speaker icon, and three buttons play, pause and stop. Nearly every handler ends by
' calling FlushMemory, and the update check runs on a worker thread that passes its dialogs back
' through Invoke.
Imports System.Runtime.InteropServices
Imports System.Net
Imports System.IO
Imports System.Threading

Public Class mini
    ''' <summary>
    ''' Win32 call from kernel32, with both sizes declared as Integer; FlushMemory passes -1 for
    ''' both, which the call takes as a request to remove as many pages as possible from the
    ''' process's working set.
    ''' </summary>
    Declare Function SetProcessWorkingSetSize Lib "kernel32.dll" (ByVal process As IntPtr, ByVal minimumWorkingSetSize As Integer, ByVal maximumWorkingSetSize As Integer) As Integer

    ''' <summary>
    ''' Forces a full garbage collection, then trims the working set of this process and of every
    ''' process with the same name, so other running instances are trimmed too. Any exception inside
    ''' is caught and dropped, so callers never see a failure.
    ''' </summary>
    Public Sub FlushMemory()
        'Cleans the cache and frees up memory, in my opinion makes the application run
        'more smoothly unless you need the cache.
        Try
            GC.Collect()
            ' Waiting for finalizers lets finalizable objects release what they hold before the
            ' trim, so the trim runs against the lower usage.
            GC.WaitForPendingFinalizers()

            'Check to see if the OS is Windows NT, if not then this is uneeded.
            If Environment.OSVersion.Platform = PlatformID.Win32NT Then
                Using current As Process = Process.GetCurrentProcess()
                    ' Trims this process through the handle from GetCurrentProcess, which the
                    ' Using block disposes.
                    SetProcessWorkingSetSize(current.Handle, _
                            -1, -1)
                    ' The name lookup also returns the current process, so it is trimmed a second
                    ' time. Each Process from the lookup is disposed right after its call to
                    ' release its handle. Reading Handle on a process that has exited or refuses
                    ' access throws, and the catch then ends the loop at that point.
                    For Each p As Process In Process.GetProcessesByName(current.ProcessName)
                        SetProcessWorkingSetSize(p.Handle, -1, -1)
                        p.Dispose()
                    Next
                End Using
            End If

        Catch ex As Exception

        End Try
    End Sub

    'this is a standard function exit, used when you close the form by the 'X' in the conventional way
    Private Sub mini_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs on every close, including the one started by Me.Close in the two menu handlers
        ' below. Stopping first keeps both players from sounding at once, and copying the URL to
        ' Radio before play makes Radio resume the station picked in this window instead of its
        ' own earlier one.
        AxWindowsMediaPlayer1.Ctlcontrols.stop()
        FlushMemory()
        Radio.Show()
        Radio.AxWindowsMediaPlayer1.URL = AxWindowsMediaPlayer1.URL
        Radio.AxWindowsMediaPlayer1.Ctlcontrols.play()
    End Sub

    'function used by the menu to update the program by downloading the listed version and checking it with the application version
    Private Sub AutoUpdate()
        ' A failure in the request or the prompt is shown in a message box. The message boxes are
        ' shown on the window's own thread, through Invoke.
        Try
            ' Runs on the worker thread started by the update menu item. The whole response body
            ' is read as the version string, and both the request and the read wait on the
            ' network, which is why this runs off the form's thread.
            Dim request As HttpWebRequest = HttpWebRequest.Create("http://update.example/radiover.txt")
            Dim response As HttpWebResponse = request.GetResponse()
            Dim sr As StreamReader = New System.IO.StreamReader(response.GetResponseStream())
            Dim newestversion As String
            newestversion = sr.ReadToEnd()
            response.Close()
            Dim currentversion As String
            currentversion = Application.ProductVersion
            Invoke(Sub()
                       If newestversion.Trim() = currentversion Then
                           MessageBox.Show("You have the latest version.")
                       Else
                           Dim Answer As DialogResult = MessageBox.Show("There is an update avalible. These updates are typically updated radio stations and bug fixes. Do you want to download?", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                           Select Case Answer
                               Case Windows.Forms.DialogResult.Yes
                                   ' Hands the page address to the shell, which opens it in the
                                   ' default browser.
                                   Process.Start("http://downloads.example/media-radio-player.html")
                               Case Windows.Forms.DialogResult.No
                                   MsgBox("Another time then.", MsgBoxStyle.Critical)
                           End Select
                       End If
                   End Sub)
        Catch ex As Exception
            ' The IsDisposed test skips the error box when the window was closed while the request
            ' was pending, because Invoke on a disposed form would itself throw.
            If Not IsDisposed Then Invoke(Sub() MessageBox.Show(ex.GetBaseException().Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error))
        End Try
    End Sub

    Private Sub mini_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            FlushMemory()
            ' Picks up the stream Radio was playing, so switching to this window continues the
            ' same station.
            AxWindowsMediaPlayer1.URL = Radio.AxWindowsMediaPlayer1.URL
            'changes the picture box image based on the current volume level
            If Slider1.Value = 100 Then
                PictureBox1.Image = My.Resources.Volume_high_icon
            End If
            If Slider1.Value >= 67 Then
                PictureBox1.Image = My.Resources.Volume_high_icon
            End If
            If Slider1.Value <= 66 Then
                PictureBox1.Image = My.Resources.Volume_medium_icon
            End If
            If Slider1.Value <= 33 Then
                PictureBox1.Image = My.Resources.Volume_low_icon
            End If
            If Slider1.Value = 0 Then
                PictureBox1.Image = My.Resources.Volume_mute_icon
            End If
            If Slider1.Value = 34 Then
                PictureBox1.Image = My.Resources.Volume_medium_icon
            End If
            If Slider1.Value = 66 Then
                PictureBox1.Image = My.Resources.Volume_medium_icon
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The player volume follows the slider on every change, and the icon is then chosen by the
    ''' same overwrite order as in mini_Load. For example, 70 passes only the 67-and-up test and
    ''' shows the high icon.
    ''' </summary>
    Private Sub Slider1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slider1.ValueChanged
        Try
            'changes the picture box image based on the current volume level
            AxWindowsMediaPlayer1.settings.volume = Slider1.Value
            If Slider1.Value = 100 Then
                PictureBox1.Image = My.Resources.Volume_high_icon
            End If
            If Slider1.Value >= 67 Then
                PictureBox1.Image = My.Resources.Volume_high_icon
            End If
            If Slider1.Value <= 66 Then
                PictureBox1.Image = My.Resources.Volume_medium_icon
            End If
            If Slider1.Value <= 33 Then
                PictureBox1.Image = My.Resources.Volume_low_icon
            End If
            If Slider1.Value = 0 Then
                PictureBox1.Image = My.Resources.Volume_mute_icon
            End If
            If Slider1.Value = 34 Then
                PictureBox1.Image = My.Resources.Volume_medium_icon
            End If
            If Slider1.Value = 66 Then
                PictureBox1.Image = My.Resources.Volume_medium_icon
            End If
            FlushMemory()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        'sets the url of the media player control based on the selection of the combobox
        FlushMemory()
        ' Each test is checked separately against the displayed text. The names are distinct, so
        ' at most one sets the URL, and text that matches none leaves the current stream
        ' unchanged.
        If ComboBox1.Text = "Sky FM" Then AxWindowsMediaPlayer1.URL = "http://www.therockradio.com/tunein/classicrock.asx"
        If ComboBox1.Text = "RockRadio1" Then AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://77.74.192.50:8000/listen.pls&t=.m3u"
        If ComboBox1.Text = "ROCKY FM" Then AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://sc1.netstreamer.net:8020/listen.pls&t=.m3u"
        If ComboBox1.Text = "AMPED FM CLASSIC ROCK" Then AxWindowsMediaPlayer1.URL = "http://www.reliastream.com/cast/tunein.php/ampedfmclassicrock/playlist.asx"
        If ComboBox1.Text = "AAN CLASSIC ROCK" Then AxWindowsMediaPlayer1.URL = "http://euro1.reliastream.com/tunein.php/aanclassicrock/playlist.asx"
        If ComboBox1.Text = "181.fm" Then AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://38.107.220.224:10030/listen.pls&t=.m3u"
        If ComboBox1.Text = "The Beatles" Then AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://www.beatlesradio.com:8000/listen.pls&t=.m3u"
        If ComboBox1.Text = "Mozart Forever!" Then AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://50.7.241.10:8002/listen.pls&t=.m3u"
        If ComboBox1.Text = "Elvis Presley" Then AxWindowsMediaPlayer1.URL = "http://www.live-streams.nl/streams/presleyradio.php"
        If ComboBox1.Text = "Christmas" Then AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://64.71.184.99:8652/listen.pls&t=.m3u"
        If ComboBox1.Text = "XFM London" Then AxWindowsMediaPlayer1.URL = "http://www.internet-radio.org.uk/tools/playlistgenerator/?u=http://media-ice.musicradio.com/XFMMP3&t=.m3u"
        If ComboBox1.Text = "Zen Radio" Then AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://zenradio.fr:8800/listen.pls&t=.m3u"
        If ComboBox1.Text = "A-1 Radio" Then AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://173.192.22.204:8078/listen.pls&t=.m3u"
        If ComboBox1.Text = "Mason Dixon Generation 80s" Then AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://ss1.castrepeater.com:8004/listen.pls&t=.m3u"
        If ComboBox1.Text = "Kink ClassX" Then AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://81.173.3.24/listen.pls&t=.m3u"
        If ComboBox1.Text = "Atlantic Sound Factory" Then AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://208.85.240.83/listen.pls&t=.m3u"
        If ComboBox1.Text = "COUNTRY 108" Then AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://www.shoutcast.com/sbin/tunein-station.pls?id=668943&t=.m3u"
        If ComboBox1.Text = "AMPED FM COUNTRY" Then AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://173.192.22.204:8000/listen.pls&t=.m3u"
        If ComboBox1.Text = "ActiveRadio.US" Then AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://s5.voscast.com:7176/listen.pls&t=.m3u"
        If ComboBox1.Text = "Radio Jazz" Then AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://streamnl.atinet.nl:8000/listen.pls&t=.m3u"
        If ComboBox1.Text = "KCSM Jazz91" Then AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://216.218.147.60:8240/listen.pls&t=.m3u"
        If ComboBox1.Text = "The Penthouse" Then AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://cast.sc9.shoutcaststreaming.us:9580/listen.pls&t=.m3u"
        If ComboBox1.Text = "ENERGY FM" Then AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://cp.internet-radio.org.uk:15614/listen.pls&t=.m3u"
        If ComboBox1.Text = "maXdance" Then AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://cp.internet-radio.org.uk:15114/listen.pls&t=.m3u"
        If ComboBox1.Text = "Tonik Radio Ireland" Then AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://shoutcast.internet-radio.org.uk:10523/listen.pls&t=.m3u"
        If ComboBox1.Text = "CLASSICAL 102" Then AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://sc1.netstreamer.net:8120/listen.pls&t=.m3u"
        If ComboBox1.Text = "Blue FM" Then AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://216.59.35.40:8080/listen.pls&t=.m3u"
        If ComboBox1.Text = "Classical Music Archives" Then AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://radio.classicalarchives.com:8000/listen.pls&t=.m3u"
    End Sub

    Private Sub SwitchToNormalModeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwitchToNormalModeToolStripMenuItem.Click
        'close mini form and changes url to match
        AxWindowsMediaPlayer1.Ctlcontrols.stop()
        ' Close raises FormClosing, which already stops this player, copies its URL to Radio and
        ' starts Radio playing. The Show and play calls after it repeat that on the form that is
        ' already shown.
        Me.Close()
        FlushMemory()
        Radio.Show()
        Radio.AxWindowsMediaPlayer1.Ctlcontrols.play()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        'close both mini mode and normal mode
        Me.Close()
        Radio.Close()
    End Sub

    ''' <summary>
    ''' ButtonX3, ButtonX2 and ButtonX1 drive play, pause and stop on this window's player only, and
    ''' each discards any exception the control raises.
    ''' </summary>
    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        Try
            AxWindowsMediaPlayer1.Ctlcontrols.play()
            FlushMemory()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        Try
            AxWindowsMediaPlayer1.Ctlcontrols.pause()
            FlushMemory()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Try
            AxWindowsMediaPlayer1.Ctlcontrols.stop()
            FlushMemory()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' Shows the about form modelessly, so this window stays usable while it is open.
        about.Show()
        FlushMemory()
    End Sub

    Private Sub CheckForUpdatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForUpdatesToolStripMenuItem.Click
        ' AutoUpdate runs on a separate thread so the web request doesn't freeze the form while it
        ' waits. Its message boxes are handed back to the form's thread.
        Dim update As New Threading.Thread(AddressOf AutoUpdate)
        ' CheckForIllegalCrossThreadCalls is Shared, so setting it here turns off the cross-thread
        ' check for every control in the application, not just this form.
        Form.CheckForIllegalCrossThreadCalls = False
        ' A new Thread is a foreground thread by default, so the process stays alive until
        ' AutoUpdate returns, even after every window has closed.
        update.Start()
        FlushMemory()
    End Sub
End Class
