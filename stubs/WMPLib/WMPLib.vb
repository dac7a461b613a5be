' Stand-in for Windows Media Player (AxWMPLib/WMPLib, an ActiveX control that exists only on Windows).
' It plays no sound: it keeps the members the program calls, and playState follows play, pause and close.
Namespace WMPLib

    Public Enum WMPPlayState
        wmppsUndefined = 0
        wmppsStopped = 1
        wmppsPaused = 2
        wmppsPlaying = 3
    End Enum

    Public Class Settings
        Public Property volume As Integer = 50
        Public Property autoStart As Boolean = True
        Public Property playCount As Integer = 1
    End Class

    Public Class Controls
        Private ReadOnly player As AxWMPLib.AxWindowsMediaPlayer

        Friend Sub New(ByVal player As AxWMPLib.AxWindowsMediaPlayer)
            Me.player = player
        End Sub

        Public Property currentPosition As Double

        Public Sub play()
            If player.URL <> "" Then player.playState = WMPPlayState.wmppsPlaying
        End Sub

        Public Sub pause()
            If player.playState = WMPPlayState.wmppsPlaying Then player.playState = WMPPlayState.wmppsPaused
        End Sub
    End Class

End Namespace

Namespace AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Private m_URL As String = ""

        Public Sub New()
            Ctlcontrols = New WMPLib.Controls(Me)
        End Sub

        Public Property OcxState As System.Windows.Forms.AxHost.State
        Public ReadOnly Property settings As New WMPLib.Settings
        Public ReadOnly Property Ctlcontrols As WMPLib.Controls
        Public Property playState As WMPLib.WMPPlayState = WMPLib.WMPPlayState.wmppsUndefined

        ' Setting a URL starts playback when settings.autoStart is on, as the real control does.
        Public Property URL As String
            Get
                Return m_URL
            End Get
            Set(ByVal value As String)
                m_URL = If(value, "")
                Ctlcontrols.currentPosition = 0
                playState = WMPLib.WMPPlayState.wmppsStopped
                If settings.autoStart Then Ctlcontrols.play()
            End Set
        End Property

        Public Sub close()
            playState = WMPLib.WMPPlayState.wmppsUndefined
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
