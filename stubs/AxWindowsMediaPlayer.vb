' Stand-in for the Windows Media Player ActiveX control, a media renderer that can't be had here: a
' plain control that keeps the address it is handed to play. Mono's AxHost can't make a handle, so it
' is no AxHost.
Namespace AxWMPLib
    Public Class AxWindowsMediaPlayer
        Inherits Control

        Public Property URL As String
    End Class
End Namespace
