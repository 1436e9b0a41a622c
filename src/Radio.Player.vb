' The main radio window: it restores a saved default station, switches streams in an embedded
' Windows Media Player control, and checks a remote version file for updates. At load, 29 saved
' flags are copied onto Form1's check boxes, and the last checked one picks the stream URL. That
' URL then decides which genre and list entry are shown. The buttons, slider and menu items act on
' the same player, and most handlers finish by calling FlushMemory. Both update checks run off the
' window's thread, compare the server's trimmed text with Application.ProductVersion, and prompt
' only when the two differ.
Imports Microsoft.Win32
Imports System.IO
Imports System.Net
Imports System.Threading
Partial Public Class Radio
    Inherits DevComponents.DotNetBar.Office2007Form

    ''' <summary>
    ''' Runs in three steps: it starts the background update check, then rebuilds the default
    ''' station from settings, then sets up the clock label and volume icon. An error in the first
    ''' step is swallowed, so the station is still restored.
    ''' </summary>
    Private Sub Radio_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Local only: nothing keeps a reference to the thread or joins it, so loading carries on
        ' at once.
        Dim T As System.Threading.Thread
        Try
            ' The update check runs on its own thread so the blocking web request does not freeze
            ' the form while it loads. It starts before the saved station is applied; its prompt
            ' waits for the window's thread, so it appears once loading is done.
            T = New Thread(AddressOf AutoUpdate2)
            ' Turns off Windows Forms' cross-thread check; AutoUpdate and AutoUpdate2 still hand
            ' their use of Label1 and their message boxes to the window's thread with Invoke.
            Control.CheckForIllegalCrossThreadCalls = False
            T.Start()
            ' Inside the Try, so an exception here is also swallowed along with any thread-start
            ' error.
            FlushMemory()
        Catch ex As Exception

        End Try
        ' Starts hidden. This code never shows the tray icon or its menu again.
        ContextMenuStrip2.Visible = False
        NotifyIcon1.Visible = False

        ' Using Form1 through its default instance creates that form without showing it. Its check
        ' boxes serve as the holder of the saved choice, and the station dialog opened from the
        ' menu uses the same instance.
        Form1.CheckBoxX1.Checked = My.Settings.cb1
        Form1.CheckBoxX2.Checked = My.Settings.cb2
        Form1.CheckBoxX3.Checked = My.Settings.cb3
        Form1.CheckBoxX4.Checked = My.Settings.cb4
        Form1.CheckBoxX5.Checked = My.Settings.cb5
        Form1.CheckBoxX6.Checked = My.Settings.cb6
        Form1.CheckBoxX7.Checked = My.Settings.cb7
        Form1.CheckBoxX8.Checked = My.Settings.cb8
        Form1.CheckBoxX9.Checked = My.Settings.cb9
        Form1.CheckBoxX10.Checked = My.Settings.cb10
        Form1.CheckBoxX11.Checked = My.Settings.cb11
        Form1.CheckBoxX12.Checked = My.Settings.cb12
        Form1.CheckBoxX13.Checked = My.Settings.cb13
        Form1.CheckBoxX14.Checked = My.Settings.cb14
        Form1.CheckBoxX15.Checked = My.Settings.cb15
        Form1.CheckBoxX16.Checked = My.Settings.cb16
        Form1.CheckBoxX17.Checked = My.Settings.cb17
        Form1.CheckBoxX18.Checked = My.Settings.cb18
        Form1.CheckBoxX19.Checked = My.Settings.cb19
        Form1.CheckBoxX20.Checked = My.Settings.cb20
        Form1.CheckBoxX21.Checked = My.Settings.cb21
        Form1.CheckBoxX22.Checked = My.Settings.cb22
        Form1.CheckBoxX23.Checked = My.Settings.cb23
        Form1.CheckBoxX24.Checked = My.Settings.cb24
        Form1.CheckBoxX25.Checked = My.Settings.cb25
        Form1.CheckBoxX26.Checked = My.Settings.cb26
        Form1.CheckBoxX27.Checked = My.Settings.cb27
        Form1.CheckBoxX28.Checked = My.Settings.cb28
        Form1.CheckBoxX29.Checked = My.Settings.cb29

        ' The checks run in order and each one overwrites the URL. If several flags are saved as
        ' true, the highest-numbered one wins: with cb3 and cb5 both set, the cb5 stream is used.
        ' If no flag is set, the URL keeps whatever value it already had.
        If Form1.CheckBoxX1.Checked = True Then
            AxWindowsMediaPlayer1.URL = "http://www.therockradio.com/tunein/classicrock.asx"
        End If
        If Form1.CheckBoxX2.Checked = True Then
            AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://77.74.192.50:8000/listen.pls&t=.m3u"
        End If
        If Form1.CheckBoxX3.Checked = True Then
            AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://sc1.netstreamer.net:8020/listen.pls&t=.m3u"
        End If
        If Form1.CheckBoxX4.Checked = True Then
            AxWindowsMediaPlayer1.URL = "http://www.reliastream.com/cast/tunein.php/ampedfmclassicrock/playlist.asx"
        End If
        If Form1.CheckBoxX5.Checked = True Then
            AxWindowsMediaPlayer1.URL = "http://euro1.reliastream.com/tunein.php/aanclassicrock/playlist.asx"
        End If
        If Form1.CheckBoxX6.Checked = True Then
            AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://38.107.220.224:10030/listen.pls&t=.m3u"
        End If

        If Form1.CheckBoxX7.Checked = True Then
            AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://www.shoutcast.com/sbin/tunein-station.pls?id=668943&t=.m3u"
        End If
        If Form1.CheckBoxX8.Checked = True Then
            AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://173.192.22.204:8000/listen.pls&t=.m3u"
        End If
        If Form1.CheckBoxX9.Checked = True Then
            AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://s5.voscast.com:7176/listen.pls&t=.m3u"
        End If
        If Form1.CheckBoxX10.Checked = True Then
            AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://173.192.22.204:8078/listen.pls&t=.m3u"
        End If
        If Form1.CheckBoxX11.Checked = True Then
            AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://ss1.castrepeater.com:8004/listen.pls&t=.m3u"
        End If
        If Form1.CheckBoxX12.Checked = True Then
            AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://81.173.3.24/listen.pls&t=.m3u"
        End If
        If Form1.CheckBoxX13.Checked = True Then
            AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://208.85.240.83/listen.pls&t=.m3u"
        End If
        If Form1.CheckBoxX14.Checked = True Then
            AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://streamnl.atinet.nl:8000/listen.pls&t=.m3u"
        End If
        If Form1.CheckBoxX15.Checked = True Then
            AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://216.218.147.60:8240/listen.pls&t=.m3u"
        End If
        If Form1.CheckBoxX16.Checked = True Then
            AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://cast.sc9.shoutcaststreaming.us:9580/listen.pls&t=.m3u"
        End If
        If Form1.CheckBoxX17.Checked = True Then
            AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://cp.internet-radio.org.uk:15614/listen.pls&t=.m3u"
        End If
        If Form1.CheckBoxX18.Checked = True Then
            AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://cp.internet-radio.org.uk:15114/listen.pls&t=.m3u"
        End If
        If Form1.CheckBoxX19.Checked = True Then
            AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://shoutcast.internet-radio.org.uk:10523/listen.pls&t=.m3u"
        End If
        If Form1.CheckBoxX20.Checked = True Then
            AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://sc1.netstreamer.net:8120/listen.pls&t=.m3u"
        End If
        If Form1.CheckBoxX21.Checked = True Then
            AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://216.59.35.40:8080/listen.pls&t=.m3u"
        End If
        If Form1.CheckBoxX22.Checked = True Then
            AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://radio.classicalarchives.com:8000/listen.pls&t=.m3u"
        End If
        If Form1.CheckBoxX23.Checked = True Then
            AxWindowsMediaPlayer1.URL = "http://www.live-streams.nl/streams/presleyradio.php"
        End If
        If Form1.CheckBoxX24.Checked = True Then
            AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://www.beatlesradio.com:8000/listen.pls&t=.m3u"
        End If
        If Form1.CheckBoxX25.Checked = True Then
            AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://zenradio.fr:8800/listen.pls&t=.m3u"
        End If
        If Form1.CheckBoxX26.Checked = True Then
            AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://50.7.241.10:8002/listen.pls&t=.m3u"
        End If
        If Form1.CheckBoxX27.Checked = True Then
            AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://64.71.184.99:8652/listen.pls&t=.m3u"
        End If
        If Form1.CheckBoxX28.Checked = True Then
            AxWindowsMediaPlayer1.URL = "http://www.internet-radio.org.uk/tools/playlistgenerator/?u=http://media-ice.musicradio.com/XFMMP3&t=.m3u"
        End If
        ' The last flag clears the URL, so no stream loads. No block below matches an empty
        ' string, so the genre box and list stay as they are.
        If Form1.CheckBoxX29.Checked = True Then
            AxWindowsMediaPlayer1.URL = ""
        End If
        ' Only the six Rock URLs have a matching block. For flags 7 to 28 the stream plays, but
        ' ComboBox1 and ListBox1 are not changed. Each block rebuilds the six-entry Rock list
        ' itself, so SelectedIndex always refers to this fixed order.
        If AxWindowsMediaPlayer1.URL = "http://www.therockradio.com/tunein/classicrock.asx" Then
            FlushMemory()
            ComboBox1.Text = "Rock"
            ListBox1.Items.Clear()
            ListBox1.Items.Add("Sky FM")
            ListBox1.Items.Add("RockRadio1")
            ListBox1.Items.Add("ROCKY FM")
            ListBox1.Items.Add("AMPED FM CLASSIC ROCK")
            ListBox1.Items.Add("AAN CLASSIC ROCK")
            ListBox1.Items.Add("181.fm")
            ' Indexes follow the flag order: flag 1 selects 0, and flag 4's URL selects index 3.
            ListBox1.SelectedIndex = 0
        End If
        If AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://77.74.192.50:8000/listen.pls&t=.m3u" Then
            FlushMemory()
            ComboBox1.Text = "Rock"
            ListBox1.Items.Clear()
            ListBox1.Items.Add("Sky FM")
            ListBox1.Items.Add("RockRadio1")
            ListBox1.Items.Add("ROCKY FM")
            ListBox1.Items.Add("AMPED FM CLASSIC ROCK")
            ListBox1.Items.Add("AAN CLASSIC ROCK")
            ListBox1.Items.Add("181.fm")
            ListBox1.SelectedIndex = 1
        End If
        If AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://sc1.netstreamer.net:8020/listen.pls&t=.m3u" Then
            FlushMemory()
            ComboBox1.Text = "Rock"
            ListBox1.Items.Clear()
            ListBox1.Items.Add("Sky FM")
            ListBox1.Items.Add("RockRadio1")
            ListBox1.Items.Add("ROCKY FM")
            ListBox1.Items.Add("AMPED FM CLASSIC ROCK")
            ListBox1.Items.Add("AAN CLASSIC ROCK")
            ListBox1.Items.Add("181.fm")
            ListBox1.SelectedIndex = 2
        End If
        If AxWindowsMediaPlayer1.URL = "http://www.reliastream.com/cast/tunein.php/ampedfmclassicrock/playlist.asx" Then
            FlushMemory()
            ComboBox1.Text = "Rock"
            ListBox1.Items.Clear()
            ListBox1.Items.Add("Sky FM")
            ListBox1.Items.Add("RockRadio1")
            ListBox1.Items.Add("ROCKY FM")
            ListBox1.Items.Add("AMPED FM CLASSIC ROCK")
            ListBox1.Items.Add("AAN CLASSIC ROCK")
            ListBox1.Items.Add("181.fm")
            ListBox1.SelectedIndex = 3
        End If
        If AxWindowsMediaPlayer1.URL = "http://euro1.reliastream.com/tunein.php/aanclassicrock/playlist.asx" Then
            FlushMemory()
            ComboBox1.Text = "Rock"
            ListBox1.Items.Clear()
            ListBox1.Items.Add("Sky FM")
            ListBox1.Items.Add("RockRadio1")
            ListBox1.Items.Add("ROCKY FM")
            ListBox1.Items.Add("AMPED FM CLASSIC ROCK")
            ListBox1.Items.Add("AAN CLASSIC ROCK")
            ListBox1.Items.Add("181.fm")
            ListBox1.SelectedIndex = 4
        End If
        If AxWindowsMediaPlayer1.URL = "http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://38.107.220.224:10030/listen.pls&t=.m3u" Then
            FlushMemory()
            ComboBox1.Text = "Rock"
            ListBox1.Items.Clear()
            ListBox1.Items.Add("Sky FM")
            ListBox1.Items.Add("RockRadio1")
            ListBox1.Items.Add("ROCKY FM")
            ListBox1.Items.Add("AMPED FM CLASSIC ROCK")
            ListBox1.Items.Add("AAN CLASSIC ROCK")
            ListBox1.Items.Add("181.fm")
            ListBox1.SelectedIndex = 5
        End If
        If AxWindowsMediaPlayer1.URL = "http://www.therockradio.com/tunein/classicrock.asx" Then
            FlushMemory()
            ComboBox1.Text = "Rock"
            ListBox1.Items.Clear()
            ListBox1.Items.Add("Sky FM")
            ListBox1.Items.Add("RockRadio1")
            ListBox1.Items.Add("ROCKY FM")
            ListBox1.Items.Add("AMPED FM CLASSIC ROCK")
            ListBox1.Items.Add("AAN CLASSIC ROCK")
            ListBox1.Items.Add("181.fm")
            ListBox1.SelectedIndex = 0
        End If
        Timer1.Start()
        ' Now is turned into text using the current culture's date and time format.
        LabelX1.Text = Now
        Try
            ' Later checks override earlier ones, so the final bands are: 0 shows mute, 1 to 33
            ' low, 34 to 66 medium, and 67 and up high. For a value of 20, the icon is first set
            ' to medium by the 66 check, then to low by the 33 check, and no later test matches.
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
    ''' Stopping also hides PictureBox3. Pause does not hide it, and play does not show it again.
    ''' </summary>
    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Try
            Call AxWindowsMediaPlayer1.Ctlcontrols.stop()
            PictureBox3.Visible = False
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The genre name must match exactly, including case. Any other text leaves the list untouched.
    ''' Unlike the load code, this handler only fills the list and selects no entry.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        FlushMemory()
        If ComboBox1.Text = "Rock" Then
            ListBox1.Items.Clear()
            ListBox1.Items.Add("Sky FM")
            ListBox1.Items.Add("RockRadio1")
            ListBox1.Items.Add("ROCKY FM")
            ListBox1.Items.Add("AMPED FM CLASSIC ROCK")
            ListBox1.Items.Add("AAN CLASSIC ROCK")
            ListBox1.Items.Add("181.fm")
        End If
        If ComboBox1.Text = "Pop" Then
            ListBox1.Items.Clear()
            ListBox1.Items.Add("A-1 Radio")
            ListBox1.Items.Add("Mason Dixon Generation 80s")
            ListBox1.Items.Add("Kink ClassX")
            ListBox1.Items.Add("Atlantic Sound Factory")
        End If
        If ComboBox1.Text = "Country" Then
            ListBox1.Items.Clear()
            ListBox1.Items.Add("COUNTRY 108")
            ListBox1.Items.Add("AMPED FM COUNTRY")
            ListBox1.Items.Add("ActiveRadio.US")
        End If
        If ComboBox1.Text = "Jazz" Then
            ListBox1.Items.Clear()
            ListBox1.Items.Add("Radio Jazz")
            ListBox1.Items.Add("KCSM Jazz91")
            ListBox1.Items.Add("The Penthouse")
        End If

        If ComboBox1.Text = "Dance" Then
            ListBox1.Items.Clear()
            ListBox1.Items.Add("ENERGY FM")
            ListBox1.Items.Add("maXdance")
            ListBox1.Items.Add("Tonik Radio Ireland")
        End If
        If ComboBox1.Text = "Classical" Then
            ListBox1.Items.Clear()
            ListBox1.Items.Add("CLASSICAL 102")
            ListBox1.Items.Add("Blue FM")
            ListBox1.Items.Add("Classical Music Archives")
        End If
        ' Six entries here and in Rock, fewer in the others. Any code that maps a list position to
        ' a stream depends on this order.
        If ComboBox1.Text = "Assorted" Then
            ListBox1.Items.Clear()
            ListBox1.Items.Add("Elvis Presley")
            ListBox1.Items.Add("The Beatles")
            ListBox1.Items.Add("Zen Radio")
            ListBox1.Items.Add("Mozart Forever!")
            ListBox1.Items.Add("Christmas")
            ListBox1.Items.Add("XFM London")
        End If
        FlushMemory()
    End Sub

    ''' <summary>
    ''' Keeps the current URL and position, so the play button can resume from here.
    ''' </summary>
    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        Try
            AxWindowsMediaPlayer1.Ctlcontrols.pause()
            FlushMemory()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Plays whatever URL the player holds. After a stop or a pause, this restarts or resumes the
    ''' same stream.
    ''' </summary>
    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        Try
            AxWindowsMediaPlayer1.Ctlcontrols.play()
            FlushMemory()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The text box contents go to the player unchecked. If the player rejects the text and throws,
    ''' the exception is swallowed and nothing is shown.
    ''' </summary>
    Private Sub ButtonX4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX4.Click
        Try
            AxWindowsMediaPlayer1.URL = TextBoxX1.Text
            FlushMemory()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fires for every change of the slider, from the user or from code.
    ''' </summary>
    Private Sub Slider1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slider1.ValueChanged
        Try
            ' The slider value is passed straight to the player's volume, which uses a 0 to 100
            ' scale. The icon bands below match the load code's.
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
    ''' <summary>
    ''' Leaving the maximized state first means the 810 by 631 size applies to the window the user
    ''' actually sees.
    ''' </summary>
    Private Sub ResetToOriginalSizeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetToOriginalSizeToolStripMenuItem.Click
        Try
            If Me.WindowState = FormWindowState.Maximized Then
                Me.WindowState = FormWindowState.Normal
            End If
            Me.Size = New System.Drawing.Size(810, 631)
            FlushMemory()
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Starts a new thread on every click, so repeated clicks can run several checks at once, each
    ''' with its own prompts.
    ''' </summary>
    Private Sub CheckForUpdatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheclForUpdatesToolStripMenuItem.Click
        Dim T As System.Threading.Thread
        T = New Thread(AddressOf AutoUpdate)
        Control.CheckForIllegalCrossThreadCalls = False
        T.Start()
        FlushMemory()
    End Sub
    ''' <summary>
    ''' The manual check. Unlike the startup check, it reports every outcome: progress, no update,
    ''' update found, and failure.
    ''' </summary>
    Private Sub AutoUpdate()
        ' A failure in the request or the prompt hides Label1 and is shown in a message box. The
        ' label and the message boxes are used on the window's own thread, through Invoke.
        Try
            ' The label text is set before the request starts, so it stays up for as long as the
            ' request blocks.
            Invoke(Sub()
                       Label1.Text = "Checking for updates..."
                       Label1.Visible = True
                   End Sub)
            ' The server is expected to reply with plain text holding nothing but a version
            ' string.
            Dim request As HttpWebRequest = WebRequest.Create("http://player-updates.example/radiover.txt")
            ' A failed connection or an error status throws here. That skips straight to the
            ' Catch, so the label is hidden and the error is reported.
            Dim response As HttpWebResponse = request.GetResponse
            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
            Dim newestversion As String = reader.ReadToEnd()
            response.Close()
            Dim currentversion As String = Application.ProductVersion
            Invoke(Sub()
                       ' This runs inside Invoke, which blocks the worker until the user closes
                       ' every message box in this block.
                       If newestversion.Trim() = currentversion Then
                           Label1.Text = "No updates."
                           MessageBox.Show("You have the latest version.")
                           Label1.Visible = False
                       Else
                           Label1.Text = "Updates are avalible."
                           ' Yes and No are the only buttons, so the Select covers every answer
                           ' the dialog can return.
                           Dim dr As DialogResult = MessageBox.Show("There is an update avalible. These updates are typically updated radio stations and bug fixes. Do you want to download?", Me.Text, _
                           MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                           Select Case dr
                               Case Windows.Forms.DialogResult.Yes
                                   ' The download page is opened through the shell, which normally
                                   ' means the default browser. Nothing here downloads or installs
                                   ' anything.
                                   System.Diagnostics.Process.Start("http://player-site.example/media-radio-player.html")
                                   Label1.Visible = False
                               Case Windows.Forms.DialogResult.No
                                   ' In both answers the label is hidden only after the user
                                   ' dismisses the box.
                                   MsgBox("Another time then.", MsgBoxStyle.Critical)
                                   Label1.Visible = False
                           End Select

                       End If
                   End Sub)
        Catch ex As Exception
            ' If the window has already been disposed, this step is skipped, so an error after
            ' closing stays silent. The base exception's message is shown, such as the underlying
            ' socket error rather than its wrapper.
            If Not IsDisposed Then Invoke(Sub()
                                              Label1.Visible = False
                                              MessageBox.Show(ex.GetBaseException().Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                                          End Sub)
        End Try
    End Sub
    ''' <summary>
    ''' The startup check. It shows no progress, says nothing when the versions match, and swallows
    ''' every error. A prompt appears only when the server's text differs from ProductVersion.
    ''' </summary>
    Private Sub AutoUpdate2()
        Try
            ' Runs the same request and comparison as the manual check, so the version file must
            ' keep the same format for both.
            Dim request As HttpWebRequest = WebRequest.Create("http://player-updates.example/radiover.txt")
            Dim response As HttpWebResponse = request.GetResponse
            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
            Dim newestversion As String = reader.ReadToEnd()
            response.Close()
            Dim currentversion As String = Application.ProductVersion
            ' The empty Then branch means matching versions finish the thread without any message.
            If newestversion.Trim() = currentversion Then
            Else
                ' BeginInvoke, as Mono's Invoke runs the call on this thread while Radio is still loading.
                EndInvoke(BeginInvoke(Sub()
                                          ' EndInvoke keeps this thread waiting until the user has
                                          ' answered, so the thread ends only after the prompt
                                          ' closes.
                                          Dim dr As DialogResult = MessageBox.Show("There is an update avalible. These updates are typically updated radio stations and bug fixes. Do you want to download?", Me.Text, _
                                          MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                                          Select Case dr
                                              Case Windows.Forms.DialogResult.Yes
                                                  ' The Yes answer opens the same page through the
                                                  ' shell as the manual check does.
                                                  System.Diagnostics.Process.Start("http://player-site.example/media-radio-player.html")
                                                  Label1.Visible = False
                                              Case Windows.Forms.DialogResult.No
                                                  MsgBox("Another time then.", MsgBoxStyle.Critical)
                                                  Label1.Visible = False
                                          End Select
                                      End Sub))
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shows the default Form1 instance, the one whose check boxes the load code filled from
    ''' settings.
    ''' </summary>
    Private Sub ChangeDefaultStationToolStripMenuItem_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeDefaultStationToolStripMenuItem.Click
        Form1.Show()
        FlushMemory()
    End Sub
    ''' <summary>
    ''' Opens the default instance of the about form without making it modal, so the player stays
    ''' usable.
    ''' </summary>
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        about.Show()
        FlushMemory()
    End Sub
End Class
