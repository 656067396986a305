''' <summary>003_FlashViewer: flash.Form1, the same window from another version, opened directly.</summary>
Public Class FlashFormTests
    Inherits HandOff

    Public Sub New()
        ' Module1.skin_dir persists between tests, so it is cleared so that no skin folder from an
        ' earlier test carries over.
        Global.Module1.skin_dir = Nothing
    End Sub

    ''' <summary>flash.Form1 as it is, keeping its images when it disposes itself.</summary>
    Public Class KeptForm1
        Inherits flash.Form1
        ''' <summary>
        ''' Filled at the first Dispose, before the base disposes the children and their images, so
        ''' tests can still tell which skin line each image came from.
        ''' </summary>
        Public Kept As Dictionary(Of Control, Image())

        Protected Overrides Sub Dispose(disposing As Boolean)
            If Kept Is Nothing Then Kept = Images(Me)
            MyBase.Dispose(disposing)
        End Sub
    End Class

    <Fact>
    Public Sub G1_SettingsRestoresTheOnTopChoice()
        ' A first line of "False" must turn on-top off, and the file must be gone once it is read.
        Write("settings.cfg", "False" & vbCrLf)
        Dim f = Shown(Of flash.Form1)()
        Assert.False(f.TopMost)
        Assert.False(File.Exists(HandOffPath("settings.cfg")))
    End Sub

    <Theory>
    <InlineData("123")>
    <InlineData("left")>
    Public Sub G2_FlashTxtPlacesTheWindowAndALeftThatIsNoNumberIsIgnored(left As String)
        ' Line one is Left and line two is Top; with "left" nothing is asserted about Left, but
        ' Top 45 must still be applied.
        Write("flash.txt", left & vbCrLf & "45" & vbCrLf)
        Dim f = Shown(Of flash.Form1)()
        Assert.Equal(45, f.Top)
        If left = "123" Then Assert.Equal(123, f.Left)
        Assert.False(File.Exists(HandOffPath("flash.txt")))
    End Sub

    <Theory>
    <InlineData("movie.swf", "|")>
    <InlineData("música.swf", "")>
    Public Sub G3_Flash2TxtSizesTheWindowAndSetsTheMovie(movie As String, last As String)
        ' Fields separated by "|": movie, FlashVars, width, height; a trailing "|" or none must
        ' both work, and a non-ASCII movie name must come through unchanged.
        Write("flash2.txt", movie & "|a=1|400|300" & last)
        Dim f = Shown(Of flash.Form1)()
        ' 400 × 300 gives 404 × 326: the window is 4 wider and 26 taller than the numbers in the
        ' file.
        Assert.Equal(New Size(404, 326), f.Size)
        Assert.Equal(movie, f.AxShockwaveFlash1.Movie)
        Assert.Equal("a=1", f.AxShockwaveFlash1.FlashVars)
        Assert.False(File.Exists(HandOffPath("flash2.txt")))
    End Sub

    <Fact>
    Public Sub G4_SkinSetsImagesAndColoursAndMoreThanTwoDllFilesCloseTheWindow()
        ' Precondition: more than two dll files beside the test runner, so the window closes
        ' itself after skinning; KeptForm1 keeps the images for the asserts.
        Assert.True(Directory.GetFiles(Application.StartupPath, "*.dll").Length > 2)
        Write("flash.txt", "0" & vbCrLf & "0" & vbCrLf & Skin("config.cfg", New Dictionary(Of Integer, String) From {{83, "Red"}, {84, "Blue"}}) & vbCrLf)
        Dim f As New KeptForm1()
        f.Show()
        Dim k = f.Kept
        Assert.True(f.IsDisposed)
        Assert.Equal(82, LineOf(f.BackgroundImage))
        ' Each number is the skin line an image came from, e.g. 5 means "/5.png", 7 pixels wide;
        ' index 0 is a picture box's Image and 1 its BackgroundImage.
        Assert.Equal({4, 5, 6, 9, 15, 76, 77, 78}, {k(f.PictureBox1)(0), k(f.PictureBox5)(1), k(f.PictureBox2)(0), k(f.PictureBox3)(0), k(f.PictureBox4)(0), k(f.PictureBox17)(0), k(f.PictureBox11)(1), k(f.PictureBox12)(0)}.Select(AddressOf LineOf))
        Assert.Equal(Color.Red, f.BackColor)
        Assert.Equal(Color.Blue, f.Label1.BackColor)
        Assert.Equal(Color.Blue, f.Label3.BackColor)
    End Sub

    <Theory>
    <InlineData(0)>
    <InlineData(10)>
    Public Sub G4_AMissingOrShortConfigKeepsTheBuiltInLookForWhatItLacks(lines As Integer)
        Write("flash.txt", "0" & vbCrLf & "0" & vbCrLf & Skin("config.cfg", New Dictionary(Of Integer, String), lines) & vbCrLf)
        Dim f As New KeptForm1()
        Dim designed = f.BackColor
        f.Show()
        Assert.True(f.IsDisposed)
        Assert.Equal(lines, f.ListBox2.Items.Count)
        Assert.Equal(designed, f.BackColor)
        If lines > 0 Then Assert.Equal(4, LineOf(f.Kept(f.PictureBox1)(0)))
    End Sub

    <Fact>
    Public Sub G5_ClosingAndTheEndOfABorderDragWriteTheOnTopChoice()
        Dim f = Shown(Of flash.Form1)()
        f.TopMost = False
        ' The mouse-up at the end of a border drag writes settings.cfg; the file is deleted
        ' afterwards so that Close must write it again on its own.
        Drag(f.Label1, 30, 0)
        Assert.Equal("False", File.ReadAllLines(HandOffPath("settings.cfg"))(0))
        File.Delete(HandOffPath("settings.cfg"))
        f.Close()
        Assert.Equal("False", File.ReadAllLines(HandOffPath("settings.cfg"))(0))
    End Sub

    <Fact>
    Public Sub G6_TitleButtonsActAndShowTheirImages()
        Dim f = Shown(Of flash.Form1)()
        ' The skin folder and its lines are handed over directly after showing, since the form was
        ' started with no flash.txt.
        Global.Module1.skin_dir = Skin("config.cfg", New Dictionary(Of Integer, String))
        f.ListBox2.Items.AddRange(File.ReadAllLines(Path.Combine(Global.Module1.skin_dir, "config.cfg")))
        Try
            MoveTo(f.PictureBox3)
            Assert.Equal(10, LineOf(f.PictureBox3.Image))
            Mouse("click", 1)
            Assert.False(f.TopMost)
            Assert.Equal(13, LineOf(f.PictureBox3.Image))
            MoveTo(f.PictureBox2)
            Assert.Equal(12, LineOf(f.PictureBox3.Image))
            Assert.Equal(7, LineOf(f.PictureBox2.Image))
            Mouse("mousedown", 1)
            Assert.Equal(8, LineOf(f.PictureBox2.Image))
            Mouse("mouseup", 1)
            Assert.Equal(FormWindowState.Minimized, AskedState(f))
            MoveTo(f.PictureBox4)
            Assert.Equal(6, LineOf(f.PictureBox2.Image))
            Assert.Equal(16, LineOf(f.PictureBox4.Image))
            Mouse("click", 1)
            Assert.True(f.IsDisposed)
        Finally
            ' Releases the button even when an assert fails, so no later test starts with it held
            ' down.
            Mouse("mouseup", 1)
        End Try
    End Sub

    <Fact>
    Public Sub G7_DragMovesTheWindowAndTheBordersResizeIt()
        Dim f = Shown(Of flash.Form1)()
        AssertDragMoves(f, f.PictureBox1, f.PictureBox5)
        Dim right = f.Label1.PointToScreen(Point.Empty).X
        Drag(f.Label1, 30, 0)
        ' The right edge follows the pointer: e.g. Label1 at screen x 500 and Left 100 give a
        ' width of 430 after a 30-pixel drag.
        Assert.Equal(right + 30 - f.Left, f.Width)
        Dim bottom = f.PictureBox11.PointToScreen(New Point(0, f.PictureBox11.Height \ 2)).Y
        Drag(f.PictureBox11, 0, 20)
        Assert.Equal(bottom + 20 - f.Top, f.Height)
        Dim corner = f.PictureBox12.PointToScreen(New Point(f.PictureBox12.Width \ 2, f.PictureBox12.Height \ 2))
        Drag(f.PictureBox12, 25, 15)
        Assert.Equal(New Size(corner.X + 25 - f.Left, corner.Y + 15 - f.Top), f.Size)
    End Sub
End Class
