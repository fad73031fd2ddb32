' Stand-in for the Windows Media Player ActiveX control (AxWMPLib.AxWindowsMediaPlayer and
' WMPLib.WMPPlayState), which cannot be hosted under Mono. It has no renderer: only the members
' that frmVideo2 and its designer use. Setting URL while settings.autoStart is on starts a
' "playback" that reaches wmppsStopped by itself after a short time and raises StatusChange;
' Ctlcontrols.stop stops it without raising an event.
Namespace Global.WMPLib
    Public Enum WMPPlayState
        wmppsUndefined = 0
        wmppsStopped = 1
        wmppsPaused = 2
        wmppsPlaying = 3
    End Enum
End Namespace

Namespace Global.AxWMPLib
    Public Class AxWindowsMediaPlayer
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Public Event StatusChange As EventHandler
        Public Property uiMode As String = "full"
        Public Property OcxState As AxHost.State
        Public ReadOnly Property settings As New WMPSettings
        Public ReadOnly Property Ctlcontrols As WMPControls
        Public ReadOnly Property playState As WMPLib.WMPPlayState = WMPLib.WMPPlayState.wmppsUndefined

        ' How long a "playback" lasts before it stops by itself.
        Private WithEvents tmrPlayback As New Timer With {.Interval = 1500}
        Private sURL As String = ""

        Public Sub New()
            Ctlcontrols = New WMPControls(Me)
        End Sub

        Public Property URL As String
            Get
                Return sURL
            End Get
            Set(value As String)
                tmrPlayback.Stop()
                sURL = value
                If sURL <> "" And settings.autoStart Then
                    _playState = WMPLib.WMPPlayState.wmppsPlaying
                    tmrPlayback.Start()
                    RaiseEvent StatusChange(Me, EventArgs.Empty)
                End If
            End Set
        End Property

        Private Sub tmrPlayback_Tick(sender As Object, e As EventArgs) Handles tmrPlayback.Tick
            tmrPlayback.Stop()
            _playState = WMPLib.WMPPlayState.wmppsStopped
            RaiseEvent StatusChange(Me, EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Public Class WMPSettings
            Public Property autoStart As Boolean = True
            Public Property volume As Integer = 50
        End Class

        Public Class WMPControls
            Private ReadOnly oPlayer As AxWindowsMediaPlayer

            Public Sub New(player As AxWindowsMediaPlayer)
                oPlayer = player
            End Sub

            Public Sub [stop]()
                oPlayer.tmrPlayback.Stop()
                oPlayer._playState = WMPLib.WMPPlayState.wmppsStopped
            End Sub
        End Class
    End Class
End Namespace
