' Form holding page counters, otherwise only building designer controls.
Namespace WebViewers
Public Class WebViewerForm
    Public PageIndex As Integer
    Public PageTotal As Integer
    Private panelsure As Integer = 60


    Sub New()

        InitializeComponent()

    End Sub

End Class
End Namespace
