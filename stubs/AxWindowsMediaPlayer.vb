' Stand-in for the Windows Media Player ActiveX control, which needs COM and is not to be had here.
' It keeps the URL, the play state and the volume, and writes them on its face. It plays no sound.
Namespace WMPLib
    ''' <summary>
    ''' The library's WMPPlayState also has buffering, waiting, media-ended, transitioning, ready
    ''' and reconnecting values, while this stub has only these six.
    ''' </summary>
    Public Enum WMPPlayState
        wmppsUndefined = 0
        wmppsStopped = 1
        wmppsPaused = 2
        wmppsPlaying = 3
        wmppsScanForward = 4
        wmppsScanReverse = 5
    End Enum
End Namespace

Namespace AxWMPLib
    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements ISupportInitialize

        Private _URL As String = ""
        Private _playState As WMPLib.WMPPlayState = WMPLib.WMPPlayState.wmppsUndefined

        Public Sub New()
            Ctlcontrols = New PlayerControls(Me)
            settings = New PlayerSettings(Me)
            BackColor = Color.Black
            ForeColor = Color.White
        End Sub

        Public Property OcxState As AxHost.State
        Public ReadOnly Property Ctlcontrols As PlayerControls
        Public ReadOnly Property settings As PlayerSettings

        ''' <summary>A non-empty URL is loaded and starts playing, as the real control's autoStart does.</summary>
        Public Property URL As String
            Get
                Return _URL
            End Get
            Set(ByVal value As String)
                _URL = If(value, "")
                ' The real control passes through transitioning and buffering before it reports
                ' playing, but this stub sets playing at once, even for a path that does not
                ' exist.
                SetState(If(_URL = "", WMPLib.WMPPlayState.wmppsUndefined, WMPLib.WMPPlayState.wmppsPlaying))
            End Set
        End Property

        Public ReadOnly Property playState As WMPLib.WMPPlayState
            Get
                Return _playState
            End Get
        End Property

        Friend Sub SetState(ByVal state As WMPLib.WMPPlayState)
            _playState = state
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim estado = _playState.ToString().Substring(5)
            TextRenderer.DrawText(e.Graphics, _URL & vbCrLf & estado & vbCrLf & "Volumen: " & settings.volume,
                                  Font, ClientRectangle, ForeColor, TextFormatFlags.WordBreak)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PlayerControls
        Private ReadOnly _player As AxWindowsMediaPlayer

        Friend Sub New(ByVal player As AxWindowsMediaPlayer)
            _player = player
        End Sub

        Public Sub play()
            _player.SetState(WMPLib.WMPPlayState.wmppsPlaying)
        End Sub

        Public Sub pause()
            _player.SetState(WMPLib.WMPPlayState.wmppsPaused)
        End Sub

        Public Sub [stop]()
            _player.SetState(WMPLib.WMPPlayState.wmppsStopped)
        End Sub

        Public Sub fastForward()
            _player.SetState(WMPLib.WMPPlayState.wmppsScanForward)
        End Sub

        Public Sub fastReverse()
            _player.SetState(WMPLib.WMPPlayState.wmppsScanReverse)
        End Sub
    End Class

    Public Class PlayerSettings
        Private ReadOnly _player As AxWindowsMediaPlayer
        Private _volume As Integer = 50

        Friend Sub New(ByVal player As AxWindowsMediaPlayer)
            _player = player
        End Sub

        Public Property volume As Integer
            Get
                Return _volume
            End Get
            Set(ByVal value As Integer)
                _volume = value
                _player.Invalidate()
            End Set
        End Property
    End Class
End Namespace
