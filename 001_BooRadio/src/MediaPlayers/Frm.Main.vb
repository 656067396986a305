' Dragging the preview picture moves the window, and pressing Enter on a tree node plays the URL
' held in that node's Name through the media player control. Dragging depends on MouseDown storing
' the cursor offset in AppSettings before MouseMove reads it. The form also has two string
' helpers: a repeating-key XOR and a swap of adjacent character pairs.
Imports System.Security.Cryptography
Imports System.Security.Principal
Imports WMPLib
Imports AxWMPLib
Imports Core

Namespace MediaPlayers
Public Class MediaPlayerForm
    Public _isReady As Boolean = True
    Public _threshold As Integer = 122
    Public _scrambleKey As String = "ggghjhhhhh"
    Public _firstText As String
    Public _secondText As String
    Public _thirdText As String

    Sub New()
        InitializeComponent()
    End Sub


    ''' <summary>
    ''' The stored offset from the form's corner lets MouseMove keep the grabbed point under the
    ''' cursor.
    ''' </summary>
    Private Sub PreviewPictureBox_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PreviewPictureBox.MouseDown
        AppSettings.MouseOffsetX = Control.MousePosition.X - Location.X
        AppSettings.MouseOffsetY = Control.MousePosition.Y - Location.Y
    End Sub

    Private Sub PreviewPictureBox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PreviewPictureBox.MouseMove
        If Control.MouseButtons = Windows.Forms.MouseButtons.Left Then
            Left = Control.MousePosition.X - AppSettings.MouseOffsetX
            Top = Control.MousePosition.Y - AppSettings.MouseOffsetY
        End If
    End Sub


    Public Sub HandleTreeKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CategoryTree.KeyDown
        ' Root nodes (Level 0) play only when AllowRootEdit or AllowEnterKey is set; child nodes
        ' play on Return.
        If CategoryTree.SelectedNode IsNot Nothing AndAlso (Not CategoryTree.SelectedNode.Level = 0 Or AppSettings.AllowRootEdit Or AppSettings.AllowEnterKey) AndAlso e.KeyData = Keys.Return Then
            PlaySelectedNode(sender, e)
        End If
    End Sub


    Private Sub PlaySelectedNode(ByVal sender As Object, ByVal e As System.EventArgs)
        Player.URL = CategoryTree.SelectedNode.Name
    End Sub


    ''' <summary>
    ''' XORs each character of x with the key's characters in turn, starting the key again after its
    ''' last character, so key "ab" on three characters uses a, b, a; applying it twice with the
    ''' same key returns x.
    ''' </summary>
    Public Function XorTransform(ByVal key As String, ByVal x As String)

        On Error Resume Next
        Dim i As Object
        Dim keyPos As Object = 1
        Dim charCode As Long
        Dim keyCode As Object
        Dim result As String
        For i = 1 To Len(x)
            charCode = Asc(Mid(x, i, 1))
            If keyPos = Len(key) + 1 Then
                keyPos = 1
                keyCode = Asc(Mid(key, keyPos, 1))
            Else
                keyCode = Asc(Mid(key, keyPos, 1))
            End If
            charCode = charCode Xor keyCode
            result = result & Chr(charCode)
            keyPos = keyPos + 1
        Next i
        Return result
    End Function


    Private Function Decode(ByVal chrs As String)

        Dim pair As String
        Dim output As Object
        Dim length As Long
        Dim result As String = ""
        Dim position As Long = 1
        Dim i As Object
        length = Len(chrs)
        ' Reverses each two-character pair, so "abcde" becomes "badce"; a trailing odd character
        ' stays put, and reads past the end add empty text.
        For i = 0 To length / 2
            pair = Mid(chrs, position, 2)
            pair = StrReverse(pair)
            result = result + pair
            position = position + 2
        Next i

        output = result
        Return output

    End Function


End Class
End Namespace
