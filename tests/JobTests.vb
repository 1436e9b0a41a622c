Imports Radio_App.My

Public Class JobTests
    Inherits ProgramTest

    Const XfmLondon As String = "http://www.internet-radio.org.uk/tools/playlistgenerator/?u=http://media-ice.musicradio.com/XFMMP3&t=.m3u"

    <Test>
    Public Sub CheckForUpdatesReportsTheLatestVersion()
        Radio.Show()
        Radio.CheclForUpdatesToolStripMenuItem.PerformClick()
        Assert.That(Answer("OK"), [Is].EqualTo("You have the latest version."))
    End Sub
End Class
