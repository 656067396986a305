' Form with a public counter, otherwise only building designer controls.
Imports System.Security.Cryptography
Imports System.Security.Principal


Namespace LabelBoards
Public Class LabelBoardForm
    Public Counter As Integer

    Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
