Imports FlashViewer

''' <summary>003_FlashViewer: MainForm, the window the program starts, and its hand-off files.</summary>
Public Class FlashViewerTests
    Inherits HandOff

    Public Sub New()
        ' Cleared so that no skin folder set by an earlier test reaches this one.
        AppSettings.AppValues.SkinFolder = Nothing
    End Sub

    <Fact>
    Public Sub F1_StartShowsTheWindowWithTheFlashControl()
        ' The started program must delete ontop.txt within 30 seconds, which here serves as the
        ' sign that it made and loaded a MainForm.
        Write("ontop.txt", "False" & vbCrLf)
        Using app = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(Application.StartupPath, "FlashViewer.exe") & """") With {.UseShellExecute = False})
            Try
                Dim until = Date.Now.AddSeconds(30)
                While File.Exists(HandOffPath("ontop.txt")) AndAlso Date.Now < until
                    Threading.Thread.Sleep(100)
                End While
                Assert.False(File.Exists(HandOffPath("ontop.txt")), "the start made no MainForm")
            Finally
                ' Killed in Finally so that a failed wait does not leave the program running.
                app.Kill()
            End Try
        End Using
        ' The control checks run on a MainForm made in this process, since the started process
        ' can't be inspected.
        Dim f = Shown(Of MainForm)()
        Assert.IsType(Of AxShockwaveFlashObjects.AxShockwaveFlash)(f.FlashPlayer)
        Assert.True(f.FlashPlayer.Visible)
    End Sub

    <Fact>
    Public Sub F2_OnTopTxtRestoresTheOnTopChoice()
        Write("ontop.txt", "False" & vbCrLf)
        Dim f = Shown(Of MainForm)()
        Assert.False(f.TopMost)
        Assert.False(File.Exists(HandOffPath("ontop.txt")))
    End Sub

    <Theory>
    <InlineData("123")>
    <InlineData("left")>
    Public Sub F3_StateTxtPlacesTheWindowAndALeftThatIsNoNumberIsIgnored(left As String)
        Write("state.txt", left & vbCrLf & "45" & vbCrLf)
        Dim f = Shown(Of MainForm)()
        Assert.Equal(45, f.Top)
        If left = "123" Then Assert.Equal(123, f.Left)
        Assert.False(File.Exists(HandOffPath("state.txt")))
    End Sub

    <Theory>
    <InlineData("movie.swf|1", vbCr)>
    <InlineData("música.swf", "")>
    Public Sub F4_FlashTxtSizesTheWindowAndHandsOnTheMovie(movie As String, last As String)
        ' Here fields are separated by CR, so the "|" in "movie.swf|1" must stay part of the movie
        ' name; a trailing CR or none must both work.
        Write("flash.txt", movie & vbCr & "a=1" & vbCr & "400" & vbCr & "300" & last)
        Dim f = Shown(Of MainForm)()
        ' 400 × 300 must give a 404 × 326 window, as in flash.Form1.
        Assert.Equal(New Size(404, 326), f.Size)
        Assert.Equal(movie, f.FlashPlayer.Movie)
        Assert.Equal("a=1", f.FlashPlayer.FlashVars)
        Assert.False(File.Exists(HandOffPath("flash.txt")))
    End Sub

    <Fact>
    Public Sub F5_SkinSetsImagesAndColours()
        ' The third line of state.txt names the skin folder; this form reads its lines from
        ' test.txt.
        Write("state.txt", "0" & vbCrLf & "0" & vbCrLf & Skin("test.txt", New Dictionary(Of Integer, String) From {{83, "Red"}, {84, "Blue"}}) & vbCrLf)
        Dim f = Shown(Of MainForm)()
        ' Unlike flash.Form1 with the same skin, this window must stay open.
        Assert.False(f.IsDisposed)
        Assert.Equal(82, LineOf(f.BackgroundImage))
        ' Skin line numbers of each image, read back from the image widths.
        Assert.Equal({4, 5, 6, 12, 15, 76, 77, 78}, {f.PictureBox17.Image, f.DragHandle.BackgroundImage, f.PictureBox11.Image, f.PictureBox12.Image, f.PictureBox1.Image, f.PictureBox3.Image, f.PictureBox4.BackgroundImage, f.PictureBox5.Image}.Select(AddressOf LineOf))
        Assert.Equal(Color.Red, f.BackColor)
        Assert.Equal(Color.Blue, f.LeftBorder.BackColor)
        Assert.Equal(Color.Blue, f.Label3.BackColor)
    End Sub

    <Fact>
    Public Sub F5_AMissingTestTxtKeepsTheBuiltInLook()
        ' kept = 0 writes no test.txt, so the list of lines must stay empty and the designed back
        ' colour must stay.
        Write("state.txt", "0" & vbCrLf & "0" & vbCrLf & Skin("test.txt", New Dictionary(Of Integer, String), 0) & vbCrLf)
        Dim f As New MainForm()
        Dim designed = f.BackColor
        f.Show()
        Assert.Empty(f.FileListBox.Items)
        Assert.Equal(designed, f.BackColor)
    End Sub

    <Theory>
    <InlineData(2, False, False)>
    <InlineData(3, False, True)>
    <InlineData(0, True, True)>
    Public Sub F5_MoreThanTwoXmlFilesOrASubfolderCloseTheWindowOnceASkinIsNamed(xmlFiles As Integer, subfolder As Boolean, closed As Boolean)
        ' Two xml files alone leave the window open, three close it, and an empty subfolder with
        ' no xml files closes it too; everything is removed in Finally.
        Dim extra As New List(Of String)
        For i = 1 To xmlFiles
            extra.Add(HandOffPath(i & ".xml"))
            File.WriteAllText(extra.Last(), "<x/>")
        Next
        Dim folder = HandOffPath("sub")
        If subfolder Then Directory.CreateDirectory(folder)
        Try
            Write("state.txt", "0" & vbCrLf & "0" & vbCrLf & Skin("test.txt", New Dictionary(Of Integer, String)) & vbCrLf)
            Dim f = Shown(Of MainForm)()
            Assert.Equal(closed, f.IsDisposed)
        Finally
            extra.ForEach(AddressOf File.Delete)
            If subfolder Then Directory.Delete(folder)
        End Try
    End Sub

    <Fact>
    Public Sub F6_ClosingWritesTheOnTopChoiceThatTheNextStartRestores()
        Dim f = Shown(Of MainForm)()
        f.TopMost = False
        f.Close()
        Assert.Equal("False", File.ReadAllLines(HandOffPath("ontop.txt"))(0))
        ' A fresh MainForm reads the ontop.txt that Close wrote and starts not on top.
        Assert.False(Shown(Of MainForm)().TopMost)
    End Sub

    <Fact>
    Public Sub F7_DraggingTheTopStripOrTheTitleImageMovesTheWindow()
        Dim f = Shown(Of MainForm)()
        AssertDragMoves(f, f.DragHandle, f.PictureBox17)
    End Sub

    <Fact>
    Public Sub F8_TheRefreshTimerPressesAndReleasesCtrl()
        Dim f = Shown(Of MainForm)()
        Dim keys As New List(Of String)
        ' KeyPreview lets the form see key events whatever control has focus; the 100 ms interval
        ' makes the timer fire within the 400 ms pump.
        f.KeyPreview = True
        AddHandler f.KeyDown, Sub(s, e) keys.Add("down " & e.KeyCode.ToString())
        AddHandler f.KeyUp, Sub(s, e) keys.Add("up " & e.KeyCode.ToString())
        MoveTo(f.FlashPlayer)
        f.Activate()
        f.RefreshTimer.Interval = 100
        Pump(400)
        f.RefreshTimer.Stop()
        ' Stopped, then pumped again so that a release still queued is recorded; only the first
        ' two events are compared.
        Pump(200)
        Assert.Equal({"down ControlKey", "up ControlKey"}, keys.Take(2))
    End Sub
End Class
