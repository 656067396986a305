Imports System.ComponentModel
Imports System.Net
Imports System.Reflection
Imports MediaPlayers

''' <summary>001_BooRadio: the main window, its dialogs and the values they share.</summary>
Public Class BooRadioTests
    Inherits HandOff

    ''' <summary>
    ''' xUnit makes a new instance for each test, so every test starts with Enter on a category not
    ''' allowed and root editing off; B2 and B5 change these settings and rely on that starting
    ''' point.
    ''' </summary>
    Public Sub New()
        Core.AppSettings.AllowEnterKey = False
        Core.AppSettings.AllowRootEdit = False
    End Sub

    ''' <summary>The main window as the other windows reach it: My.Forms' default instance.</summary>
    Private Shared Function MainWindow() As MediaPlayerForm
        ' My.MyProject and its Forms property are not public, so reflection is the way in; reading
        ' the MediaPlayerForm property makes the default instance on first use and hands back that
        ' same instance afterwards.
        Dim forms = GetType(MediaPlayerForm).Assembly.GetType("My.MyProject").GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Dim f = CType(forms.GetType().GetProperty("MediaPlayerForm").GetValue(forms), MediaPlayerForm)
        ' Shown and pumped so that handles exist and the load events have run before a test
        ' selects nodes or reads the player.
        f.Show()
        Pump(100)
        Return f
    End Function

    ''' <summary>Every control and component the form's designer file declares is made and placed.</summary>
    Private Shared Sub AssertDeclaredControls(f As Form)
        ' DeclaredOnly keeps out the fields of Form and its bases, and only fields whose type is a
        ' Component count, so plain values the form keeps are skipped.
        Dim declared = f.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly).Where(Function(x) GetType(Component).IsAssignableFrom(x.FieldType)).ToList()
        Assert.NotEmpty(declared)
        For Each field In declared
            Dim value = field.GetValue(f)
            Assert.True(value IsNot Nothing, field.Name & " is not made")
            ' Components such as timers have no parent, so only controls are checked for
            ' placement; FindForm walks up the parents, so a control nested in a panel still
            ' counts.
            If TypeOf value Is Control Then Assert.True(CType(value, Control).FindForm() Is f, field.Name & " is not placed")
        Next
    End Sub

    ''' <summary>Selects a node of the main window's category tree and presses Enter on it.</summary>
    Private Shared Sub PressEnterOn(f As MediaPlayerForm, node As TreeNode)
        ' The selection is set directly, but the key is real input, so the pointer goes over the
        ' tree, and the window is activated and the tree focused, so that the key event reaches
        ' the tree.
        f.CategoryTree.SelectedNode = node
        MoveTo(f.CategoryTree)
        f.Activate()
        f.CategoryTree.Focus()
        Mouse("key", "Return")
    End Sub

    <Fact>
    Public Sub B1_StartShowsTheMainWindowWithItsControlsAndThePlayer()
        ' Passes only if xdotool finds a visible window within 30 seconds while the started
        ' program is still running.
        AssertStartShows("BooRadio.exe", "--onlyvisible --name """"")
        Dim f = MainWindow()
        AssertDeclaredControls(f)
        Assert.IsType(Of AxWMPLib.AxWindowsMediaPlayer)(f.Player)
    End Sub

    <Fact>
    Public Sub B9_DraggingThePreviewPictureMovesTheMainWindow()
        Dim f = MainWindow()
        AssertDragMoves(f, f.PreviewPictureBox)
    End Sub

    <Theory>
    <InlineData(False, False)>
    <InlineData(True, False)>
    <InlineData(False, True)>
    Public Sub B2_EnterOnAnEntryPlaysItAndOnACategoryOnlyWhenAllowed(enterKey As Boolean, rootEdit As Boolean)
        Dim f = MainWindow()
        Core.AppSettings.AllowEnterKey = enterKey
        Core.AppSettings.AllowRootEdit = rootEdit
        Dim category = f.CategoryTree.Nodes(0)
        f.CategoryTree.SelectedNode = Nothing
        ' With no node selected, Enter is handed straight to the handler, which must leave URL as
        ' Nothing and not throw.
        f.HandleTreeKeyDown(f.CategoryTree, New KeyEventArgs(Keys.Return))
        Assert.Null(f.Player.URL)
        PressEnterOn(f, category)
        ' A category plays its own text only when a setting allows it: with (False, False) URL
        ' stays Nothing, and with either one True it becomes "Radio".
        Assert.Equal(If(enterKey Or rootEdit, "Radio", Nothing), f.Player.URL)
        ' An entry plays in every InlineData case, whatever the two settings are.
        PressEnterOn(f, category.Nodes(0))
        Assert.Equal("http://radio-server.example/1", f.Player.URL)
    End Sub

    <Fact>
    Public Sub B3_XorTransformTwiceGivesTheTextBack()
        Dim f As New MediaPlayerForm()
        ' Applying the transform twice with the same key must give the text back; NotEqual makes
        ' sure the first pass changed something.
        Dim scrambled = f.XorTransform(f._scrambleKey, "http://radio-server.example/1")
        Assert.NotEqual("http://radio-server.example/1", scrambled)
        Assert.Equal("http://radio-server.example/1", f.XorTransform(f._scrambleKey, scrambled))
    End Sub

    <Fact>
    Public Sub B4_MachineInfoShowsTheMachineAndTheSelectedEntryAndRefreshReadsThemAgain()
        Dim main = MainWindow()
        ' Selected before the info window opens, because TextBox8 and TextBox5 must show this
        ' entry and its category once the window has loaded.
        main.CategoryTree.SelectedNode = main.CategoryTree.Nodes(0).Nodes(0)
        Dim f = Shown(Of MachineInfo.MachineInfoForm)()
        Dim name = Environment.MachineName
        ' The board serial through the Wmi module's GetObject, which is the key that TextBox2 is
        ' checked against.
        Dim key As String = Wmi.GetObject("").ExecQuery("")(0).SerialNumber
        Assert.Equal(name, f.TextBox1.Text)
        ' Takes the even indices below the shorter length and pairs a name character with a key
        ' character; e.g. name "HOST" and key "abc" give indices 0 and 2, so "Ha" & "Sc" = "HaSc".
        Assert.Equal(String.Concat(Enumerable.Range(0, Math.Min(name.Length, key.Length)).Where(Function(i) i Mod 2 = 0).Select(Function(i) name(i) & key(i))), f.TextBox2.Text)
        ' Only a parseable address is required, not a particular one.
        Assert.True(IPAddress.TryParse(f.TextBox3.Text, Nothing))
        Assert.Equal("Radio", f.TextBox8.Text)
        Assert.Equal("Radio One", f.TextBox5.Text)
        main.CategoryTree.SelectedNode = main.CategoryTree.Nodes(0).Nodes(1)
        ' Refresh must read the selection again: moving to the second entry turns TextBox5 into
        ' "Radio Two".
        f.RefreshButton.PerformClick()
        Assert.Equal("Radio Two", f.TextBox5.Text)
    End Sub

    <Fact>
    Public Sub B5_OptionsLoadTheCurrentValuesAndActAtOnce()
        Dim main = MainWindow()
        ' Set before the options open, so the trackbar must load it as 50, which is the opacity
        ' times 100.
        main.Opacity = 0.5
        Dim f = Shown(Of BooRadio.Forms.OptionsForm)()
        Assert.False(f.CheckBox3.Checked)
        Assert.Equal(50, f.TrackBar2.Value)
        f.CheckBox3.Checked = True
        ' Checking box 3 acts at once, without any OK: Enter on the category now plays it,
        ' although the constructor turned AllowEnterKey off.
        PressEnterOn(main, main.CategoryTree.Nodes(0))
        Assert.Equal("Radio", main.Player.URL)
        f.TabControl1.SelectedTab = f.TabPage2
        MoveTo(f.TrackBar2)
        f.Activate()
        f.TrackBar2.Focus()
        ' A single Right key moves the trackbar one step; opacity must follow as value / 100,
        ' compared to two decimals.
        Mouse("key", "Right")
        Assert.Equal(f.TrackBar2.Value / 100, main.Opacity, 2)
        Assert.NotEqual(50, f.TrackBar2.Value)
    End Sub

    <Fact>
    Public Sub B6_ThePopupDisposesItselfAtItsThirdLoadOrNewWindow()
        Dim f = Shown(Of BrowserPopups.BrowserPopupForm)()
        ' Both methods are protected on WebBrowser, so reflection raises the events as if the
        ' browser had fired them.
        Dim raise = Sub(name As String, args As EventArgs) GetType(WebBrowser).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.PageBrowser, {args})
        raise("OnDocumentCompleted", New WebBrowserDocumentCompletedEventArgs(New Uri("about:blank")))
        raise("OnNewWindow", New CancelEventArgs())
        ' After a load and a new-window event the popup still stands with CloseFlag 0; the third
        ' event, another load, must dispose it and set CloseFlag to 1.
        Assert.False(f.IsDisposed)
        Assert.Equal(0, f.CloseFlag)
        raise("OnDocumentCompleted", New WebBrowserDocumentCompletedEventArgs(New Uri("about:blank")))
        Assert.True(f.IsDisposed)
        Assert.Equal(1, f.CloseFlag)
    End Sub

    <Fact>
    Public Sub B7_IsFirstInstanceIsTrueForTheFirstCopyAlone()
        ' The first call in this test process returns True and the second returns False, so
        ' whatever the first call claims is still held when the second runs.
        Assert.True(Core.AppSettings.IsFirstInstance())
        Assert.False(Core.AppSettings.IsFirstInstance())
    End Sub

    <Theory>
    <InlineData(GetType(EntryForms.EntryForm))>
    <InlineData(GetType(DataEntry.DataEntryForm))>
    <InlineData(GetType(LabelBoards.LabelBoardForm))>
    <InlineData(GetType(WebViewers.WebViewerForm))>
    <InlineData(GetType(BooRadio.Forms.OptionsForm))>
    <InlineData(GetType(BrowserPopups.BrowserPopupForm))>
    Public Sub B8_TheOtherScreensOpenWithTheirDeclaredControls(screen As Type)
        ' Each screen is made with its parameterless constructor and shown alone, with no main
        ' window open.
        Dim f = CType(Activator.CreateInstance(screen), Form)
        f.Show()
        Assert.True(f.Visible)
        AssertDeclaredControls(f)
    End Sub
End Class
