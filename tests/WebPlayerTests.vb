Imports web

''' <summary>002_web: Form1, the borderless browser window, and its hand-off files.</summary>
Public Class WebPlayerTests
    Inherits HandOff

    ''' <summary>
    ''' Cleared so that no skin folder set by an earlier test, such as W8, reaches this one.
    ''' </summary>
    Public Sub New()
        web.Module1.skin_dir = Nothing
    End Sub

    ''' <summary>Form1 as the program makes it, keeping its images when it disposes itself.</summary>
    Public Class KeptForm1
        Inherits Form1
        ''' <summary>
        ''' Filled at the first Dispose, before the base frees the child images, so that skin lines
        ''' can still be read after the window closes itself.
        ''' </summary>
        Public Kept As Dictionary(Of Control, Image())

        Protected Overrides Sub Dispose(disposing As Boolean)
            If Kept Is Nothing Then Kept = Images(Me)
            MyBase.Dispose(disposing)
        End Sub
    End Class

    <Fact>
    Public Sub W1_StartShowsTheWindowOnTopWithItsBuiltInImages()
        ' The running program must show a window with this title.
        AssertStartShows("web.exe", "--name ""BriviRo I Player""")
        Dim f = Shown(Of Form1)()
        Assert.True(f.TopMost)
        Assert.Equal(FormBorderStyle.None, f.FormBorderStyle)
        ' Every built-in image and the icon must be present when no skin is named.
        Assert.All({f.PictureBox1.Image, f.PictureBox2.Image, f.PictureBox3.Image, f.PictureBox4.Image, f.PictureBox7.Image, f.PictureBox5.BackgroundImage, f.PictureBox11.BackgroundImage, f.Icon}, Sub(i) Assert.NotNull(i))
    End Sub

    <Theory>
    <InlineData("False", False)>
    <InlineData("Maybe", True)>
    Public Sub W2_SettingsRestoresTheOnTopChoiceAndOtherTextLeavesItOnTop(text As String, topMost As Boolean)
        ' Only "False" turns on-top off; any other text, such as "Maybe", leaves the designed
        ' TopMost True.
        Write("settings.cfg", text & vbCrLf)
        Dim f = Shown(Of Form1)()
        Assert.Equal(topMost, f.TopMost)
        Assert.False(File.Exists(HandOffPath("settings.cfg")))
    End Sub

    <Fact>
    Public Sub W3_WebTxtPlacesTheWindow()
        Write("web.txt", "123" & vbCrLf & "45" & vbCrLf)
        Dim f = Shown(Of Form1)()
        Assert.Equal(New Point(123, 45), f.Location)
        Assert.False(File.Exists(HandOffPath("web.txt")))
    End Sub

    <Theory>
    <InlineData("http://radio.example/page", "|")>
    <InlineData("http://radio.example/música", "")>
    Public Sub W4_Web2TxtSizesThePanelAndTheWindowAndNavigates(page As String, last As String)
        ' Fields: page, panel width, panel height, browser x, browser y; the window must be the
        ' panel plus 4 by 47, so 300 × 200 gives 304 × 247.
        Write("web2.txt", page & "|300|200|-5|-7" & last)
        Dim f = Shown(Of Form1)()
        Assert.Equal(New Size(300, 200), f.Panel1.Size)
        Assert.Equal(New Point(-5, -7), f.WebBrowser1.Location)
        Assert.Equal(New Size(304, 247), f.Size)
        Assert.Equal(page, f.TextBox1.Text)
        Assert.False(File.Exists(HandOffPath("web2.txt")))
    End Sub

    <Fact>
    Public Sub W4_ABadNumberSkipsTheRestOfTheBlock()
        ' "wide" is no number; the height after it, 200, must still apply, while the panel width,
        ' browser location and window size stay as designed.
        Write("web2.txt", "http://radio.example/page|wide|200|-5|-7|")
        Dim f = Shown(Of Form1)()
        ' A fresh Form1 supplies the designed values to compare against.
        Dim designed = New Form1()
        Assert.Equal(200, f.Panel1.Height)
        Assert.Equal(designed.Panel1.Width, f.Panel1.Width)
        Assert.Equal(designed.WebBrowser1.Location, f.WebBrowser1.Location)
        Assert.Equal(designed.Size, f.Size)
    End Sub

    <Fact>
    Public Sub W5_SkinSetsImagesAndColoursAndAMissingImageKeepsTheBuiltInOne()
        Dim dir = Skin("config.cfg", New Dictionary(Of Integer, String) From {{0, "Skin"}, {15, "/missing.png"}, {83, "Red"}, {84, "Blue"}, {88, "Yellow"}})
        Write("web.txt", "0" & vbCrLf & "0" & vbCrLf & dir & vbCrLf)
        Dim f As New KeptForm1()
        ' Captured before Show, so Same proves the built-in image object was kept and not
        ' reloaded.
        Dim exitImage = f.PictureBox4.Image
        f.Show()
        Dim k = f.Kept
        Assert.Equal(82, LineOf(f.BackgroundImage))
        Assert.Equal({4, 5, 6, 9, 61, 76, 77, 78}, {k(f.PictureBox1)(0), k(f.PictureBox5)(1), k(f.PictureBox2)(0), k(f.PictureBox3)(0), k(f.PictureBox7)(0), k(f.PictureBox17)(0), k(f.PictureBox11)(1), k(f.PictureBox12)(0)}.Select(AddressOf LineOf))
        Assert.Same(exitImage, k(f.PictureBox4)(0))
        Assert.Equal(Color.Red, f.BackColor)
        Assert.Equal(Color.Blue, f.Label1.BackColor)
        Assert.Equal(Color.Blue, f.Label3.BackColor)
        Assert.Equal(Color.Yellow, f.Label2.ForeColor)
    End Sub

    <Fact>
    Public Sub W5_NoneKeepsTheBuiltInBackground()
        Dim dir = Skin("config.cfg", New Dictionary(Of Integer, String) From {{0, "None"}})
        Write("web.txt", "0" & vbCrLf & "0" & vbCrLf & dir & vbCrLf)
        Dim f As New KeptForm1()
        f.Show()
        Assert.Null(f.BackgroundImage)
        Assert.Equal(4, LineOf(f.Kept(f.PictureBox1)(0)))
    End Sub

    <Theory>
    <InlineData(0)>
    <InlineData(10)>
    Public Sub W5_AMissingOrShortConfigKeepsTheBuiltInLookForWhatItLacks(lines As Integer)
        Write("web.txt", "0" & vbCrLf & "0" & vbCrLf & Skin("config.cfg", New Dictionary(Of Integer, String), lines) & vbCrLf)
        Dim f As New KeptForm1()
        Dim designed = {f.BackColor, f.Label2.ForeColor}
        f.Show()
        Assert.True(f.IsDisposed)
        Assert.Equal(lines, f.ListBox2.Items.Count)
        Assert.Null(f.BackgroundImage)
        Assert.Equal(designed, {f.BackColor, f.Label2.ForeColor})
        If lines > 0 Then Assert.Equal(4, LineOf(f.Kept(f.PictureBox1)(0)))
    End Sub

    <Fact>
    Public Sub W6_ADllBesideTheExeClosesTheWindowOnceASkinIsNamed()
        ' Precondition for this window: a single dll beside the exe is enough to close it once a
        ' skin is named.
        Assert.NotEmpty(Directory.GetFiles(Application.StartupPath, "*.dll"))
        Write("web.txt", "0" & vbCrLf & "0" & vbCrLf & Skin("config.cfg", New Dictionary(Of Integer, String)) & vbCrLf)
        Dim f As New Form1()
        f.Show()
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub W7_ClosingWritesTheOnTopChoice()
        Dim f = Shown(Of Form1)()
        f.TopMost = False
        f.Close()
        ' The first line of settings.cfg must record the on-top choice as "False".
        Assert.Equal("False", File.ReadAllLines(HandOffPath("settings.cfg"))(0))
    End Sub

    <Fact>
    Public Sub W8_TitleButtonsActAndShowTheirImages()
        Dim f = Shown(Of Form1)()
        web.Module1.skin_dir = Skin("config.cfg", New Dictionary(Of Integer, String))
        f.ListBox2.Items.AddRange(File.ReadAllLines(Path.Combine(web.Module1.skin_dir, "config.cfg")))
        Try
            MoveTo(f.PictureBox7)
            Assert.Equal(62, LineOf(f.PictureBox7.Image))
            Mouse("click", 1)
            MoveTo(f.PictureBox3)
            Assert.Equal(61, LineOf(f.PictureBox7.Image))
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
            Assert.Equal(7, LineOf(f.PictureBox2.Image))
            Assert.Equal(FormWindowState.Minimized, AskedState(f))
            MoveTo(f.PictureBox4)
            Assert.Equal(16, LineOf(f.PictureBox4.Image))
            Mouse("click", 1)
            Assert.True(f.IsDisposed)
            ' The exit click must write the on-top choice, which the earlier click on PictureBox3
            ' turned off.
            Assert.Equal("False", File.ReadAllLines(HandOffPath("settings.cfg"))(0))
        Finally
            Mouse("mouseup", 1)
            ' Releases the button and clears the skin even when an assert fails.
            web.Module1.skin_dir = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub W9_DraggingTheTitleImageOrTopStripMovesTheWindow()
        Dim f = Shown(Of Form1)()
        AssertDragMoves(f, f.PictureBox1, f.PictureBox5)
    End Sub

    <Fact>
    Public Sub W10_TheBottomBarShowsTheStatusTextEachSecond()
        Dim f = Shown(Of Form1)()
        f.Label2.Text = "..."
        Pump(1300)
        ' Concatenating with "" turns a Nothing StatusText into "", so the comparison holds either
        ' way; after 1.3 seconds the one-second update must have replaced "...".
        Assert.Equal("" & f.WebBrowser1.StatusText, f.Label2.Text)
        Assert.NotEqual("...", f.Label2.Text)
    End Sub
End Class
