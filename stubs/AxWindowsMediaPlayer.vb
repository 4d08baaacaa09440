' Stand-in for the Windows Media Player ActiveX control (AxWMPLib / WMPLib), which only Windows
' hosts. It keeps the state that the streamer form reads and sets, and renders nothing.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace Global.WMPLib

    Public Enum WMPPlayState
        wmppsStopped = 1
        wmppsPlaying = 3
        wmppsBuffering = 6
        wmppsTransitioning = 9
        wmppsReady = 10
    End Enum

    Public Class Settings
        Private m_volume As Integer = 50

        ''' <summary>
        ''' The player keeps the volume within 0..100.
        ''' </summary>
        Public Property volume() As Integer
            Get
                Return m_volume
            End Get
            Set(ByVal value As Integer)
                m_volume = Math.Max(0, Math.Min(100, value))
            End Set
        End Property
    End Class

    Public Class Network
        Public Property bufferingTime() As Integer
    End Class

    Public Class Controls
        Private ReadOnly m_player As AxWMPLib.AxWindowsMediaPlayer

        Friend Sub New(ByVal player As AxWMPLib.AxWindowsMediaPlayer)
            m_player = player
        End Sub

        ''' <summary>
        ''' Plays the URL that is set; with no URL nothing playable is loaded.
        ''' </summary>
        Public Sub play()
            If String.IsNullOrEmpty(m_player.URL) Then
                m_player.m_playState = WMPPlayState.wmppsReady
            Else
                m_player.m_playState = WMPPlayState.wmppsPlaying
            End If
        End Sub

        Public Sub [stop]()
            m_player.m_playState = WMPPlayState.wmppsStopped
        End Sub
    End Class

End Namespace

Namespace Global.AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements ISupportInitialize

        Friend m_playState As WMPLib.WMPPlayState = WMPLib.WMPPlayState.wmppsStopped

        Public Sub New()
            Ctlcontrols = New WMPLib.Controls(Me)
        End Sub

        Public Property OcxState() As AxHost.State
        Public ReadOnly Property settings() As New WMPLib.Settings
        Public ReadOnly Property network() As New WMPLib.Network
        Public ReadOnly Property Ctlcontrols() As WMPLib.Controls
        Public Property stretchToFit() As Boolean
        Public Property windowlessVideo() As Boolean
        Public Property URL() As String = ""
        Public Property fullScreen() As Boolean

        Public ReadOnly Property playState() As WMPLib.WMPPlayState
            Get
                Return m_playState
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
