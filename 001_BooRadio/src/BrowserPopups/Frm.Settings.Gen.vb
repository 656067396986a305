' Counts page loads and new-window requests in the popup's browser together, and disposes the form
' once that shared count passes two.
Namespace BrowserPopups
Public Class BrowserPopupForm
    Public CloseFlag As Integer
    Public LoadCount As Integer

    Sub New()

        InitializeComponent()
    End Sub

    Private Sub PageBrowser_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles PageBrowser.DocumentCompleted
        LoadCount += 1

        ' Both handlers add to one LoadCount starting at zero, so the third event of either kind
        ' sets CloseFlag and disposes.
        If LoadCount > 2 Then

            CloseFlag = 1
            Me.Dispose()


        End If
    End Sub

    Private Sub PageBrowser_NewWindow(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles PageBrowser.NewWindow
        LoadCount += 1

        If LoadCount > 2 Then

            CloseFlag = 1
            Me.Dispose()


        End If
    End Sub
End Class
End Namespace
