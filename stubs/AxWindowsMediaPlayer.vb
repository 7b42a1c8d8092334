' Stand-in for the Windows Media Player ActiveX control (AxWMPLib.AxWindowsMediaPlayer), which
' needs COM and is not on this machine. It decodes no video: it keeps the URL and a play state and
' paints the file's name and that state as its text.
Namespace Global.AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements ISupportInitialize

        Private fileUrl As String = ""

        Public Sub New()
            BackColor = Color.Black
            ForeColor = Color.White
            Ctlcontrols = New WMPControls(Me)
        End Sub

        Public Property OcxState As AxHost.State
        Public Property uiMode As String = "full"
        Public ReadOnly Property settings As New WMPSettings
        Public ReadOnly Property Ctlcontrols As WMPControls

        ' Loads the file: it plays at once only with settings.autoStart, else it waits for play().
        Public Property URL As String
            Get
                Return fileUrl
            End Get
            Set(value As String)
                fileUrl = value
                SetState(If(settings.autoStart, "playing", "waiting"))
            End Set
        End Property

        Friend Sub SetState(state As String)
            Text = If(fileUrl = "", "", IO.Path.GetFileName(fileUrl) & " (" & state & ")")
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor,
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class WMPSettings
        Public Property autoStart As Boolean = True
    End Class

    Public Class WMPControls
        Private ReadOnly player As AxWindowsMediaPlayer

        Friend Sub New(player As AxWindowsMediaPlayer)
            Me.player = player
        End Sub

        Public Sub play()
            player.SetState("playing")
        End Sub

        Public Sub pause()
            player.SetState("paused")
        End Sub
    End Class

End Namespace
