' Stand-in for the Windows Media Player ActiveX control, which can't run here. It plays no sound and
' fetches nothing: it keeps the address, state, volume and mute that the program sets, and its Text
' ("Playing: <url>", "Paused: <url>", "Stopped: <url>") is drawn on the control.
Namespace AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements ISupportInitialize

        Private address As String = ""

        Public Sub New()
            Ctlcontrols = New PlayerControls(Me)
            BackColor = Color.Black
            ForeColor = Color.White
            ShowState("Stopped")
        End Sub

        Public ReadOnly Property Ctlcontrols As PlayerControls
        Public ReadOnly Property settings As New PlayerSettings()
        Public Property OcxState As AxHost.State

        ''' <summary>Setting the address starts playing it at once; an empty address plays nothing.</summary>
        Public Property URL As String
            Get
                Return address
            End Get
            Set(value As String)
                address = If(value, "")
                ShowState("Stopped")
                Ctlcontrols.play()
            End Set
        End Property

        Friend Sub ShowState(state As String)
            Text = state & ": " & address
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor, TextFormatFlags.WordBreak Or TextFormatFlags.NoPrefix)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Class PlayerControls
            Private ReadOnly player As AxWindowsMediaPlayer

            Friend Sub New(player As AxWindowsMediaPlayer)
                Me.player = player
            End Sub

            Public Sub play()
                If player.address <> "" Then player.ShowState("Playing")
            End Sub

            Public Sub pause()
                If player.Text.StartsWith("Playing") Then player.ShowState("Paused")
            End Sub

            Public Sub [stop]()
                player.ShowState("Stopped")
            End Sub
        End Class

        Public Class PlayerSettings
            Public Property volume As Integer = 50
            Public Property mute As Boolean
        End Class
    End Class

End Namespace
