' Stand-in for Windows Media Player's ActiveX control (AxWMPLib.AxWindowsMediaPlayer and WMPLib),
' which cannot be had here. It plays no sound: it keeps what it is told (file, volume, start
' position, loop mode) and whether it is playing, and shows that as text on its face.
Imports System.ComponentModel

Namespace AxWMPLib
    ''' <summary>
    ''' Unlike the real control, which plays nothing until it has a URL, play here marks the stub as
    ''' playing even with no file. This is why PlayerTests sees 再生中 from Button01 on an empty
    ''' project.
    ''' </summary>
    Public Class AxWindowsMediaPlayer
        Inherits Label
        Implements ISupportInitialize

        Private mediaUrl As String = ""
        Friend playing As Boolean

        Public Sub New()
            settings = New WMPLib.WMPSettings(Me)
            Ctlcontrols = New WMPLib.WMPControls(Me)
            BorderStyle = BorderStyle.FixedSingle
            ShowState()
        End Sub

        Public Property OcxState As AxHost.State
        Public ReadOnly Property settings As WMPLib.WMPSettings
        Public ReadOnly Property Ctlcontrols As WMPLib.WMPControls

        Public Property URL As String
            Get
                Return mediaUrl
            End Get
            Set(value As String)
                mediaUrl = value
                playing = settings.autoStart
                ShowState()
            End Set
        End Property

        Friend Sub ShowState()
            Text = If(playing, "再生中", "停止中") & If(settings.looping, " (繰り返し)", "") & vbCrLf &
                mediaUrl & vbCrLf & "音量 " & settings.volume & "  開始 " & Ctlcontrols.currentPosition & " 秒"
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace WMPLib
    Public Class WMPSettings
        Private ReadOnly player As AxWMPLib.AxWindowsMediaPlayer
        Private playerVolume As Integer
        Friend looping As Boolean

        Friend Sub New(owner As AxWMPLib.AxWindowsMediaPlayer)
            player = owner
        End Sub

        Public Property autoStart As Boolean = True

        Public Property volume As Integer
            Get
                Return playerVolume
            End Get
            Set(value As Integer)
                playerVolume = value
                player.ShowState()
            End Set
        End Property

        Public Sub setMode(mode As String, value As Boolean)
            ' The real setMode also acts on other mode names, such as shuffle; this stub ignores
            ' every mode but loop, though it still redraws its face.
            If mode = "loop" Then looping = value
            player.ShowState()
        End Sub
    End Class

    Public Class WMPControls
        Private ReadOnly player As AxWMPLib.AxWindowsMediaPlayer
        Private position As Double

        Friend Sub New(owner As AxWMPLib.AxWindowsMediaPlayer)
            player = owner
        End Sub

        Public Property currentPosition As Double
            Get
                Return position
            End Get
            Set(value As Double)
                position = value
                player.ShowState()
            End Set
        End Property

        Public Sub play()
            player.playing = True
            player.ShowState()
        End Sub

        Public Sub [stop]()
            player.playing = False
            player.ShowState()
        End Sub
    End Class
End Namespace
