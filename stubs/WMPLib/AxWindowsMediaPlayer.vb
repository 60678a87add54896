' Stand-in for Windows Media Player's ActiveX control (AxWMPLib/WMPLib), which needs a Windows
' host and a sound device. It plays nothing: each play and stop writes one line with the URL to
' standard output, and playState follows them. Only the members that the player calls are here.
Namespace WMPLib
    Public Enum WMPPlayState
        wmppsUndefined = 0
        wmppsStopped = 1
        wmppsPlaying = 3
    End Enum

    Public Class WMPControls
        Private ReadOnly owner As AxWMPLib.AxWindowsMediaPlayer

        Friend Sub New(player As AxWMPLib.AxWindowsMediaPlayer)
            owner = player
        End Sub

        Public Sub play()
            owner.playState = WMPPlayState.wmppsPlaying
            Console.WriteLine(owner.Name & ": play " & owner.URL & If(owner.settings.looping, " (loop)", ""))
        End Sub

        Public Sub [stop]()
            owner.playState = WMPPlayState.wmppsStopped
            Console.WriteLine(owner.Name & ": stop " & owner.URL)
        End Sub
    End Class

    Public Class WMPSettings
        Public Property volume As Integer
        Friend looping As Boolean

        Public Sub setMode(mode As String, value As Boolean)
            If mode.ToLower() = "loop" Then looping = value
        End Sub
    End Class
End Namespace

Namespace AxWMPLib
    Public Class AxWindowsMediaPlayer
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Public Property URL As String = ""
        Public Property OcxState As System.Windows.Forms.AxHost.State
        Public Property playState As WMPLib.WMPPlayState = WMPLib.WMPPlayState.wmppsUndefined
        Public ReadOnly Property settings As New WMPLib.WMPSettings()
        Public ReadOnly Property Ctlcontrols As WMPLib.WMPControls

        Public Sub New()
            Ctlcontrols = New WMPLib.WMPControls(Me)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
