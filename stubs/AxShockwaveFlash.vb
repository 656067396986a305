' Stand-in for the Flash ActiveX control, a renderer that can't be had here: a plain control that
' keeps the movie and settings the forms hand it. Mono's AxHost can't make a handle, so it is no AxHost.
Imports System.ComponentModel

Namespace AxShockwaveFlashObjects
    Public Class AxShockwaveFlash
        Inherits Control
        Implements ISupportInitialize

        Public Property OcxState As AxHost.State
        Public Property AllowScriptAccess As String
        Public Property AllowFullScreen As String
        Public Property Movie As String
        Public Property FlashVars As String

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
