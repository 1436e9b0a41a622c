' Handles the main player form's menu, tray-icon and list-box events. Each station choice hands a
' stream address to the embedded media player control, which starts loading it. Other items mute,
' hide to the tray, switch to a mini form, change a picture-box visual or start an update check on
' a worker thread. Every station address appears twice, once in a per-item Click handler and once
' in the list-box branch chain, so both copies must change together when a station is added or
' edited. Nearly every handler ends by calling FlushMemory, which is defined elsewhere in the
' class. The station and mute handlers wrap their work in an empty Catch, so a player error leaves
' the UI as it was and shows no message.
Imports System.Net.Sockets
Imports System.Threading
Imports Microsoft.Win32
Imports System.Windows
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar.[Provider]


Partial Public Class Radio
    Inherits DevComponents.DotNetBar.Office2007Form

    ''' <summary>
    ''' Hiding the form does not touch the player control, so the stream already set keeps playing.
    ''' The tray icon is the only way back, through a double-click or the tray menu's Show item. The
    ''' 500 millisecond balloon timeout is only a request to the shell, which may show the tip for a
    ''' different time.
    ''' </summary>
    Private Sub MoveToTrayToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MoveToTrayToolStripMenuItem.Click
        Me.Hide()
        NotifyIcon1.Visible = True
        NotifyIcon1.ShowBalloonTip(500, "Media Radio Player", "Media Radio Player was moved to the tray. It will continue to play the station it is on.", ToolTipIcon.Info)
        FlushMemory()
    End Sub

    ''' <summary>
    ''' Reverses the tray move by bringing the form back and hiding the icon, so only one of the two
    ''' is on screen at a time. The body is the same as ShowToolStripMenuItem_Click, so change both
    ''' if the restore steps change.
    ''' </summary>
    Private Sub NotifyIcon1_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        Me.Show()
        NotifyIcon1.Visible = False
        FlushMemory()
    End Sub

    ''' <summary>
    ''' The mute and unmute items act as one toggle, with exactly one of them visible. The player
    ''' setting is changed before the items are swapped. If setting it throws, the Catch skips the
    ''' swap, so the menu still offers the action that failed.
    ''' </summary>
    Private Sub MuteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MuteToolStripMenuItem.Click
        Try
            AxWindowsMediaPlayer1.settings.mute = True
            FlushMemory()
            MuteToolStripMenuItem.Visible = False
            UnmuteToolStripMenuItem.Visible = True
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Mirror of the mute handler with the visibility swap reversed; keep the two in step if the
    ''' toggle's behaviour changes.
    ''' </summary>
    Private Sub UnmuteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnmuteToolStripMenuItem.Click
        Try
            AxWindowsMediaPlayer1.settings.mute = False
            FlushMemory()
            UnmuteToolStripMenuItem.Visible = False
            MuteToolStripMenuItem.Visible = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Tray-menu counterpart of the icon double-click: it restores the form and hides the icon in
    ''' the same order.
    ''' </summary>
    Private Sub ShowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowToolStripMenuItem.Click
        Me.Show()
        NotifyIcon1.Visible = False
        FlushMemory()
    End Sub

    ''' <summary>
    ''' Exit and Close both end in Me.Close. Any closing logic the class attaches to the form
    ''' therefore runs the same way for either item.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Every station handler follows this pattern. Assigning URL makes the player drop the current
    ''' stream and start loading the new address. FlushMemory comes after the assignment, so it is
    ''' skipped when the assignment throws. The address must stay identical to the one in the
    ''' list-box branch for the same station.
    ''' </summary>
    Private Sub SkyFMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SkyFMToolStripMenuItem.Click
        Try
            ' A direct .asx playlist that the player reads itself. The list branch labelled "Sky
            ' FM" assigns this same address.
            AxWindowsMediaPlayer1.URL = ("http://www.therockradio.com/tunein/classicrock.asx")
            FlushMemory()
        Catch ex As Exception
        End Try

    End Sub


    ''' <summary>
    ''' Most stations use a playlist-generator address. The station's listen.pls address goes in the
    ''' u parameter, and t=.m3u asks for an .m3u playlist back, which the player then follows to the
    ''' stream.
    ''' </summary>
    Private Sub RockRadio1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RockRadio1ToolStripMenuItem.Click
        Try
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://77.74.192.50:8000/listen.pls&t=.m3u")
            FlushMemory()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Matches the list branch labelled "ROCKY FM"; this pls host also serves the handler for
    ''' CLASSICAL102 on another port.
    ''' </summary>
    Private Sub ROCKYFMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ROCKYFMToolStripMenuItem.Click
        Try
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://sc1.netstreamer.net:8020/listen.pls&t=.m3u")
            FlushMemory()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Like the first handler, this one points at an .asx playlist directly rather than going
    ''' through the generator.
    ''' </summary>
    Private Sub AMPEDFMCLASSICROCKToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AMPEDFMCLASSICROCKToolStripMenuItem1.Click
        Try
            AxWindowsMediaPlayer1.URL = ("http://www.reliastream.com/cast/tunein.php/ampedfmclassicrock/playlist.asx")
            FlushMemory()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Another direct .asx address, on a different host from the previous handler's. The list
    ''' branch "AAN CLASSIC ROCK" uses the same address.
    ''' </summary>
    Private Sub AANCLASSICROCKToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AANCLASSICROCKToolStripMenuItem.Click
        Try
            AxWindowsMediaPlayer1.URL = ("http://euro1.reliastream.com/tunein.php/aanclassicrock/playlist.asx")
            FlushMemory()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' The item name gives no hint of its list label, which is "181.fm", so search by address when
    ''' pairing this handler with its list branch.
    ''' </summary>
    Private Sub FmToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FmToolStripMenuItem.Click
        Try
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://38.107.220.224:10030/listen.pls&t=.m3u")
            FlushMemory()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Same wrapped host as the AMPED FM COUNTRY handler on a different port. Mixing up the two
    ''' ports would swap the stations silently.
    ''' </summary>
    Private Sub A1RadioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A1RadioToolStripMenuItem.Click
        Try
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://173.192.22.204:8078/listen.pls&t=.m3u")
            FlushMemory()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Paired with the list label "Mason Dixon Generation 80s".
    ''' </summary>
    Private Sub MasonDixonGeneration80sToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MasonDixonGeneration80sToolStripMenuItem.Click
        Try
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://ss1.castrepeater.com:8004/listen.pls&t=.m3u")
            FlushMemory()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' The wrapped address has no port, so the pls host's default HTTP port is used.
    ''' </summary>
    Private Sub KinkClassXToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KinkClassXToolStripMenuItem1.Click
        Try
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://81.173.3.24/listen.pls&t=.m3u")
            FlushMemory()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Also wraps a portless address; paired with the list label "Atlantic Sound Factory".
    ''' </summary>
    Private Sub AtlanticSoundFactoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AtlanticSoundFactoryToolStripMenuItem.Click
        Try
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://208.85.240.83/listen.pls&t=.m3u")
            FlushMemory()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' The wrapped address carries its own ?id= query without escaping. The first &amp; still ends
    ''' the u value, so t=.m3u reaches the generator as its own parameter.
    ''' </summary>
    Private Sub COUNTRY108ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles COUNTRY108ToolStripMenuItem.Click
        Try
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://www.shoutcast.com/sbin/tunein-station.pls?id=668943&t=.m3u")
            FlushMemory()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Shares its wrapped host with the A1Radio handler; only the port tells the two apart.
    ''' </summary>
    Private Sub AMPEDFMCOUNTRYToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AMPEDFMCOUNTRYToolStripMenuItem.Click
        Try
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://173.192.22.204:8000/listen.pls&t=.m3u")
            FlushMemory()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Paired with the list label "ActiveRadio.US", which includes the dot.
    ''' </summary>
    Private Sub ActiveRadioUSToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActiveRadioUSToolStripMenuItem1.Click
        Try
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://s5.voscast.com:7176/listen.pls&t=.m3u")
            FlushMemory()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Paired with the list label "Radio Jazz".
    ''' </summary>
    Private Sub RadioJazzToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioJazzToolStripMenuItem.Click
        Try
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://streamnl.atinet.nl:8000/listen.pls&t=.m3u")
            FlushMemory()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Paired with the list label "KCSM Jazz91", written with no space before the digits.
    ''' </summary>
    Private Sub KCSMJazz91ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KCSMJazz91ToolStripMenuItem.Click
        Try
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://216.218.147.60:8240/listen.pls&t=.m3u")
            FlushMemory()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Paired with the list label "The Penthouse".
    ''' </summary>
    Private Sub ThePenthouseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThePenthouseToolStripMenuItem.Click
        Try
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://cast.sc9.shoutcaststreaming.us:9580/listen.pls&t=.m3u")
            FlushMemory()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' This and the next handler wrap pls files on one host and differ only by port.
    ''' </summary>
    Private Sub ENERGYFMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ENERGYFMToolStripMenuItem.Click
        Try
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://cp.internet-radio.org.uk:15614/listen.pls&t=.m3u")
            FlushMemory()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' The list label "maXdance" is mixed case and compared case-sensitively, so it must stay
    ''' spelled exactly so.
    ''' </summary>
    Private Sub MaXdanceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaXdanceToolStripMenuItem.Click
        Try
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://cp.internet-radio.org.uk:15114/listen.pls&t=.m3u")
            FlushMemory()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Paired with the list label "Tonik Radio Ireland".
    ''' </summary>
    Private Sub TonikRadioIrelandToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TonikRadioIrelandToolStripMenuItem.Click
        Try
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://shoutcast.internet-radio.org.uk:10523/listen.pls&t=.m3u")
            FlushMemory()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Same pls host as the ROCKYFM handler on another port.
    ''' </summary>
    Private Sub CLASSICAL102ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CLASSICAL102ToolStripMenuItem.Click
        Try
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://sc1.netstreamer.net:8120/listen.pls&t=.m3u")
            FlushMemory()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Paired with the list label "Blue FM".
    ''' </summary>
    Private Sub BlueFMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlueFMToolStripMenuItem.Click
        Try
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://216.59.35.40:8080/listen.pls&t=.m3u")
            FlushMemory()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Paired with the list label "Classical Music Archives", the last branch of the list chain.
    ''' </summary>
    Private Sub ClassicalMusicArchivesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClassicalMusicArchivesToolStripMenuItem.Click
        Try
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://radio.classicalarchives.com:8000/listen.pls&t=.m3u")
            FlushMemory()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' A .php address given straight to the player without the generator, so whatever that page
    ''' returns is what the player tries to play.
    ''' </summary>
    Private Sub ElvisPresleyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ElvisPresleyToolStripMenuItem.Click
        Try
            AxWindowsMediaPlayer1.URL = ("http://www.live-streams.nl/streams/presleyradio.php")
            FlushMemory()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Paired with the list label "The Beatles".
    ''' </summary>
    Private Sub TheBeatlesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TheBeatlesToolStripMenuItem.Click
        Try
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://www.beatlesradio.com:8000/listen.pls&t=.m3u")
            FlushMemory()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Paired with the list label "Zen Radio".
    ''' </summary>
    Private Sub ZenRadioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZenRadioToolStripMenuItem.Click
        Try
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://zenradio.fr:8800/listen.pls&t=.m3u")
            FlushMemory()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Paired with the list label "Mozart Forever!", exclamation mark included.
    ''' </summary>
    Private Sub MozartForeverToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MozartForeverToolStripMenuItem.Click
        Try
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://50.7.241.10:8002/listen.pls&t=.m3u")
            FlushMemory()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Paired with the list label "Christmas".
    ''' </summary>
    Private Sub ChristmasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChristmasToolStripMenuItem.Click
        Try
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://64.71.184.99:8652/listen.pls&t=.m3u")
            FlushMemory()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub XFMLondonToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XFMLondonToolStripMenuItem.Click
        Try
            ' Uses a different generator host prefix from the other wrapped addresses and wraps a
            ' bare stream path instead of a listen.pls file.
            AxWindowsMediaPlayer1.URL = ("http://www.internet-radio.org.uk/tools/playlistgenerator/?u=http://media-ice.musicradio.com/XFMMP3&t=.m3u")
            FlushMemory()
        Catch ex As Exception
        End Try

    End Sub


    ''' <summary>
    ''' My.Forms.mini is the project's default instance, so repeated switches reuse one mini form.
    ''' Playback stops before the main form hides, so the two forms do not play at once. The main
    ''' form is hidden rather than closed, which keeps its controls and settings for the return
    ''' trip.
    ''' </summary>
    Private Sub SwitchToMiniModeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwitchToMiniModeToolStripMenuItem.Click
        My.Forms.mini.Show()
        AxWindowsMediaPlayer1.Ctlcontrols.stop()
        FlushMemory()
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Each click starts a new thread running AutoUpdate. The thread is a foreground thread, so the
    ''' process cannot exit until AutoUpdate returns. CheckForIllegalCrossThreadCalls is a shared
    ''' Control setting: turning it off here disables the cross-thread check for every control in
    ''' the process from then on. It is set before Start so it is already in effect when the worker
    ''' runs. FlushMemory then runs on this thread while the update work proceeds.
    ''' </summary>
    Private Sub CheckForUpdatesToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForUpdatesToolStripMenuItem.Click
        Dim thrd As New Thread(New System.Threading.ThreadStart(AddressOf AutoUpdate))
        CheckForIllegalCrossThreadCalls = False
        thrd.Start()
        FlushMemory()

    End Sub

    ''' <summary>
    ''' Maps the selected label to a station address through a chain of independent If tests rather
    ''' than ElseIf. Every test runs on each change, but the labels are distinct, so at most one
    ''' assigns. A label with no branch leaves the current stream playing. FlushMemory runs first
    ''' here, before any URL change, the reverse of the menu handlers.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        FlushMemory()
        ' Object.Equals on a String item matches only the identical character sequence, case and
        ' punctuation included. SelectedItem is used without a check, so the handler relies on an
        ' item being selected whenever the index changes.
        If ListBox1.SelectedItem.Equals("Sky FM") Then
            AxWindowsMediaPlayer1.URL = ("http://www.therockradio.com/tunein/classicrock.asx")
        End If

        If ListBox1.SelectedItem.Equals("RockRadio1") Then
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://77.74.192.50:8000/listen.pls&t=.m3u")
        End If

        If ListBox1.SelectedItem.Equals("ROCKY FM") Then
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://sc1.netstreamer.net:8020/listen.pls&t=.m3u")
        End If

        If ListBox1.SelectedItem.Equals("AMPED FM CLASSIC ROCK") Then
            AxWindowsMediaPlayer1.URL = ("http://www.reliastream.com/cast/tunein.php/ampedfmclassicrock/playlist.asx")
        End If

        If ListBox1.SelectedItem.Equals("AAN CLASSIC ROCK") Then
            AxWindowsMediaPlayer1.URL = ("http://euro1.reliastream.com/tunein.php/aanclassicrock/playlist.asx")
        End If

        ' This label's menu counterpart is FmToolStripMenuItem; the names differ, the address is
        ' the same.
        If ListBox1.SelectedItem.Equals("181.fm") Then
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://38.107.220.224:10030/listen.pls&t=.m3u")
        End If

        If ListBox1.SelectedItem.Equals("The Beatles") Then
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://www.beatlesradio.com:8000/listen.pls&t=.m3u")
        End If

        ' The label includes its exclamation mark, so a list item without it would never match.
        If ListBox1.SelectedItem.Equals("Mozart Forever!") Then
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://50.7.241.10:8002/listen.pls&t=.m3u")
        End If

        If ListBox1.SelectedItem.Equals("Elvis Presley") Then
            AxWindowsMediaPlayer1.URL = ("http://www.live-streams.nl/streams/presleyradio.php")
        End If

        If ListBox1.SelectedItem.Equals("Christmas") Then
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://64.71.184.99:8652/listen.pls&t=.m3u")
        End If

        ' Same address as the XFMLondon menu handler, including its different generator host.
        If ListBox1.SelectedItem.Equals("XFM London") Then
            AxWindowsMediaPlayer1.URL = ("http://www.internet-radio.org.uk/tools/playlistgenerator/?u=http://media-ice.musicradio.com/XFMMP3&t=.m3u")
        End If


        If ListBox1.SelectedItem.Equals("Zen Radio") Then
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://zenradio.fr:8800/listen.pls&t=.m3u")
        End If


        If ListBox1.SelectedItem.Equals("A-1 Radio") Then
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://173.192.22.204:8078/listen.pls&t=.m3u")
        End If


        If ListBox1.SelectedItem.Equals("Mason Dixon Generation 80s") Then
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://ss1.castrepeater.com:8004/listen.pls&t=.m3u")
        End If

        If ListBox1.SelectedItem.Equals("Kink ClassX") Then
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://81.173.3.24/listen.pls&t=.m3u")
        End If

        If ListBox1.SelectedItem.Equals("Atlantic Sound Factory") Then
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://208.85.240.83/listen.pls&t=.m3u")
        End If

        ' Carries the same unescaped inner query as the COUNTRY108 menu handler.
        If ListBox1.SelectedItem.Equals("COUNTRY 108") Then
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://www.shoutcast.com/sbin/tunein-station.pls?id=668943&t=.m3u")
        End If

        If ListBox1.SelectedItem.Equals("AMPED FM COUNTRY") Then
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://173.192.22.204:8000/listen.pls&t=.m3u")
        End If

        If ListBox1.SelectedItem.Equals("ActiveRadio.US") Then
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://s5.voscast.com:7176/listen.pls&t=.m3u")
        End If

        If ListBox1.SelectedItem.Equals("Radio Jazz") Then
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://streamnl.atinet.nl:8000/listen.pls&t=.m3u")
        End If

        If ListBox1.SelectedItem.Equals("KCSM Jazz91") Then
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://216.218.147.60:8240/listen.pls&t=.m3u")
        End If

        If ListBox1.SelectedItem.Equals("The Penthouse") Then
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://cast.sc9.shoutcaststreaming.us:9580/listen.pls&t=.m3u")
        End If

        If ListBox1.SelectedItem.Equals("ENERGY FM") Then
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://cp.internet-radio.org.uk:15614/listen.pls&t=.m3u")
        End If

        If ListBox1.SelectedItem.Equals("maXdance") Then
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://cp.internet-radio.org.uk:15114/listen.pls&t=.m3u")
        End If

        If ListBox1.SelectedItem.Equals("Tonik Radio Ireland") Then
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://shoutcast.internet-radio.org.uk:10523/listen.pls&t=.m3u")
        End If

        If ListBox1.SelectedItem.Equals("CLASSICAL 102") Then
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://sc1.netstreamer.net:8120/listen.pls&t=.m3u")
        End If

        If ListBox1.SelectedItem.Equals("Blue FM") Then
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://216.59.35.40:8080/listen.pls&t=.m3u")
        End If

        ' A new station goes in as another If block like this one, with the same address as its
        ' menu handler and a label that exactly matches the list item text.
        If ListBox1.SelectedItem.Equals("Classical Music Archives") Then
            AxWindowsMediaPlayer1.URL = ("http://servers.internet-radio.org.uk/tools/playlistgenerator/?u=http://radio.classicalarchives.com:8000/listen.pls&t=.m3u")
        End If

    End Sub

    ''' <summary>
    ''' Each Visual item loads one image resource into PictureBox3 and then shows the box. The
    ''' resource numbers do not follow the item numbers: Visual3 uses video6 and Visual4 uses
    ''' video5.
    ''' </summary>
    Private Sub Visual1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Visual1ToolStripMenuItem.Click
        PictureBox3.Image = My.Resources.video2
        PictureBox3.Visible = True
        FlushMemory()
    End Sub

    ''' <summary>
    ''' Only hides the box and leaves the last image assigned. Showing it again goes through one of
    ''' the Visual items, each of which reassigns an image.
    ''' </summary>
    Private Sub NoVisualsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoVisualsToolStripMenuItem.Click
        PictureBox3.Visible = False
        FlushMemory()
    End Sub

    ''' <summary>
    ''' Same steps as Visual1 with the video4 resource.
    ''' </summary>
    Private Sub Visual2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Visual2ToolStripMenuItem.Click
        PictureBox3.Image = My.Resources.video4
        PictureBox3.Visible = True
        FlushMemory()
    End Sub

    ''' <summary>
    ''' Uses video6, not video3.
    ''' </summary>
    Private Sub Visual3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Visual3ToolStripMenuItem.Click
        PictureBox3.Image = My.Resources.video6
        PictureBox3.Visible = True
        FlushMemory()
    End Sub

    ''' <summary>
    ''' Uses video5, so it sits between the Visual2 and Visual3 resources.
    ''' </summary>
    Private Sub Visual4ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Visual4ToolStripMenuItem.Click
        PictureBox3.Image = My.Resources.video5
        PictureBox3.Visible = True
        FlushMemory()
    End Sub

End Class
