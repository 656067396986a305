''' <summary>
''' Base of the window tests: the hand-off files sit in Application.StartupPath, the folder of the
''' test runner, and each test starts and ends with none of them and no open window. An exception
''' that a window's event handler lets out fails the test.
''' </summary>
Public MustInherit Class HandOff
    Implements IDisposable

    Private Shared ReadOnly Names As String() = {"settings.cfg", "web.txt", "web2.txt", "flash.txt", "flash2.txt", "ontop.txt", "state.txt"}
    Private ReadOnly Skins As New List(Of String)
    Private Thrown As Exception

    Protected Sub New()
        Clean()
        AddHandler Application.ThreadException, AddressOf Record
    End Sub

    Private Sub Record(sender As Object, e As Threading.ThreadExceptionEventArgs)
        Thrown = e.Exception
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        Clean()
        Skins.ForEach(Sub(dir) Directory.Delete(dir, True))
        RemoveHandler Application.ThreadException, AddressOf Record
        Assert.True(Thrown Is Nothing, "a window let out " & Thrown?.ToString())
    End Sub

    Private Shared Sub Clean()
        For Each name In Names
            File.Delete(HandOffPath(name))
        Next
    End Sub

    Protected Shared Function HandOffPath(name As String) As String
        Return Path.Combine(Application.StartupPath, name)
    End Function

    Protected Shared Sub Write(name As String, text As String)
        File.WriteAllText(HandOffPath(name), text)
    End Sub

    ''' <summary>A skin folder outside the startup folder: the lines of its settings file, with
    ''' image line n naming "/n.png", an image n + 2 pixels wide, and colour lines Black. With
    ''' kept, the file holds only its first kept lines, and none at all when kept is 0.</summary>
    Protected Function Skin(fileName As String, lines As IDictionary(Of Integer, String), Optional kept As Integer = 89) As String
        Dim dir = Path.Combine(Path.GetTempPath(), "skin-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Skins.Add(dir)
        Dim text(88) As String
        For i = 0 To 88
            text(i) = If(lines.ContainsKey(i), lines(i), If(i >= 83, "Black", "/" & i & ".png"))
            Using bmp As New Bitmap(i + 2, 1)
                bmp.Save(Path.Combine(dir, i & ".png"))
            End Using
        Next
        If kept > 0 Then File.WriteAllLines(Path.Combine(dir, fileName), text.Take(kept))
        Return dir
    End Function

    ''' <summary>The skin line an image was loaded from, by its width.</summary>
    Protected Shared Function LineOf(img As Image) As Integer
        Return img.Width - 2
    End Function

    ''' <summary>The images of each control, kept before a window that disposes itself loses them.</summary>
    Friend Shared Function Images(form As Form) As Dictionary(Of Control, Image())
        Dim kept As New Dictionary(Of Control, Image())
        For Each c As Control In form.Controls
            kept(c) = {If(TryCast(c, PictureBox)?.Image, Nothing), c.BackgroundImage}
        Next
        Return kept
    End Function

    Protected Shared Sub Pump(milliseconds As Integer)
        Dim until = Date.Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While Date.Now < until
    End Sub

    ''' <summary>Real pointer input on the X display, through xdotool.</summary>
    Protected Shared Sub Mouse(ParamArray args As Object())
        Using p = Process.Start(New ProcessStartInfo("xdotool", String.Join(" ", args)) With {.UseShellExecute = False})
            p.WaitForExit()
        End Using
        Pump(150)
    End Sub

    ''' <summary>Moves the pointer onto a control, then waits out the double-click time so that
    ''' the next press there is a click of its own.</summary>
    Protected Shared Sub MoveTo(c As Control)
        Dim p = c.PointToScreen(New Point(c.Width \ 2, c.Height \ 2))
        Mouse("mousemove", p.X, p.Y)
        Pump(SystemInformation.DoubleClickTime)
    End Sub

    ''' <summary>Presses on a control, moves the pointer by (dx, dy) and lets go.</summary>
    Protected Shared Sub Drag(c As Control, dx As Integer, dy As Integer)
        MoveTo(c)
        Dim p = Cursor.Position
        Mouse("mousedown", 1)
        Mouse("mousemove", p.X + dx, p.Y + dy)
        Mouse("mouseup", 1)
    End Sub

    ''' <summary>Dragging each grip by (40, 30) moves the window as far.</summary>
    Protected Shared Sub AssertDragMoves(f As Form, ParamArray grips As Control())
        For Each grip In grips
            Dim start = f.Location
            Drag(grip, 40, 30)
            Assert.Equal(New Point(start.X + 40, start.Y + 30), f.Location)
        Next
    End Sub

    ''' <summary>The window state last asked for: Xvfb has no window manager to iconify a window, so
    ''' the state Mono reports stays Normal.</summary>
    Protected Shared Function AskedState(f As Form) As FormWindowState
        Return CType(GetType(Form).GetField("window_state", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), FormWindowState)
    End Function

    ''' <summary>Starts a part's exe from the startup folder and waits until xdotool, searching
    ''' with the given arguments, finds its window.</summary>
    Protected Shared Sub AssertStartShows(exe As String, search As String)
        Using app = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(Application.StartupPath, exe) & """") With {.UseShellExecute = False})
            Try
                Using find = Process.Start(New ProcessStartInfo("xdotool", "search --sync " & search) With {.UseShellExecute = False, .RedirectStandardOutput = True})
                    Assert.True(find.WaitForExit(30000), "the start shows no window")
                End Using
                Assert.False(app.HasExited)
            Finally
                app.Kill()
            End Try
        End Using
    End Sub

    Protected Shared Function Shown(Of T As {Form, New})() As T
        Dim f As New T()
        f.Show()
        Pump(100)
        Return f
    End Function
End Class
