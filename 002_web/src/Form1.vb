' A skinned web browser window whose position, page, layout and look come from files beside the
' executable. Form1_Load reads settings.cfg for the top-most flag, web.txt for position and skin
' folder, and web2.txt for the page and browser geometry, deleting each file after the read
' attempt. It then loads up to 89 lines of the skin's config.cfg into ListBox2, which serves as an
' index-addressed table of image paths and colour names. The mouse handlers swap button images by
' fixed indexes into that table, falling back to embedded resources, and closing the form writes
' the top-most flag back to settings.cfg for the next load.
Imports System.IO

Public Class Form1
    Public UrlReal As String
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim settings As String
        ' settings.cfg holds the single line that Form1_closing writes.
        settings = Application.StartupPath & "\settings.cfg"
        If File.Exists(settings) Then
            Dim setting_txt As IO.StreamReader = File.OpenText(settings)
            Dim setting_line As String = setting_txt.ReadLine
            Try
                ' The line is converted to Boolean, so "True" or "False" work; any other text
                ' throws, is ignored, and leaves the designer's TopMost in place.
                If setting_line Then
                    Me.TopMost = True
                Else
                    Me.TopMost = False
                End If
            Catch ex As Exception
            End Try

            setting_txt.Close()
        End If
        Try
            ' The file is deleted whether or not it was read, and File.Delete does not throw for a
            ' missing file. The flag therefore lasts only until the next load, and the closing
            ' handler writes it again.
            System.IO.File.Delete(settings)
        Catch ex As Exception
        End Try

        Dim isfile As String
        isfile = Application.StartupPath & "\web.txt"
        If File.Exists(isfile) Then
            Dim web_txt As IO.StreamReader = File.OpenText(isfile)
            Dim sline As String = web_txt.ReadLine
            ' web.txt holds three lines: left, then top, then skin folder. A left or top that does
            ' not convert to Integer is ignored, like a bad settings.cfg.
            Try
                ' Left is an Integer, so the line goes through an implicit string conversion; a
                ' value like "120" works.
                Me.Left = sline
            Catch ex As Exception
            End Try
            sline = web_txt.ReadLine
            Try
                Me.Top = sline
            Catch ex As Exception
            End Try
            sline = web_txt.ReadLine
            ' If web.txt has fewer than three lines, ReadLine returns Nothing here, and the skin
            ' section below is skipped.
            skin_dir = sline
            web_txt.Close()
        End If
        Try
            ' web.txt is removed after use, so position and skin apply only to the launch that
            ' finds it.
            System.IO.File.Delete(isfile)
        Catch ex As Exception
        End Try

        ' web2.txt holds five fields, each ending in "|": page, panel width, panel height, browser
        ' left, browser top. For example "page|402|325|-10|-15|". The loop stops after the fifth
        ' "|" or at the end of the file.
        Dim isfile2 As String
        isfile2 = Application.StartupPath & "\web2.txt"
        If File.Exists(isfile2) Then
            Dim byteOffset As Integer
            Dim istream As System.IO.Stream
            istream = System.IO.File.OpenRead(isfile2)
            Dim sr As New System.IO.StreamReader(istream, System.Text.Encoding.UTF8)
            ' A one-character buffer. Each pass reads exactly one character at the byte offset
            ' tracked below.
            Dim strarray(0) As Char
            ' i is the current field number, 1 to 5. nextflag marks a "|" so that the delimiter is
            ' not added to any field.
            Dim i As Integer = 1
            Dim nextflag As Boolean = False
            While (i < 6)
                ' Seek moves the underlying stream, not the reader. Discarding the buffer makes
                ' the next Read start at the new offset. byteOffset advances by the UTF-8 bytes of
                ' each character read.
                sr.BaseStream.Seek(byteOffset, System.IO.SeekOrigin.Begin)
                ' If the file ends before the fifth "|", the later text boxes keep whatever text
                ' they already held.
                If sr.Read(strarray, 0, 1) = 0 Then Exit While
                ' For example, an ASCII character adds 1 to byteOffset, while a two-byte UTF-8
                ' character such as "é" adds 2. The next seek then lands on the following
                ' character.
                byteOffset = byteOffset + System.Text.Encoding.UTF8.GetByteCount(strarray)
                ' TextBox4 only holds the current character so it can be compared with "|".
                TextBox4.Text = New String(strarray)
                If i < 6 Then
                    If TextBox4.Text = "|" Then
                        i = i + 1
                        nextflag = True
                    End If
                    If nextflag = False Then
                        If i = 1 Then
                            ' Characters are appended to the box's existing text, so any text
                            ' already in the box stays in front of the parsed field.
                            TextBox1.Text = TextBox1.Text & New String(strarray)
                            sr.DiscardBufferedData()
                        ElseIf i = 2 Then
                            TextBox2.Text = TextBox2.Text & New String(strarray)
                            sr.DiscardBufferedData()
                        ElseIf i = 3 Then
                            TextBox3.Text = TextBox3.Text & New String(strarray)
                            sr.DiscardBufferedData()
                        ElseIf i = 4 Then
                            TextBox5.Text = TextBox5.Text & New String(strarray)
                            sr.DiscardBufferedData()
                        ElseIf i = 5 Then
                            TextBox6.Text = TextBox6.Text & New String(strarray)
                            sr.DiscardBufferedData()
                        End If
                    End If
                    nextflag = False
                Else
                    i = 6
                End If
            End While
            istream.Close()

            Try
                ' All five values share one Try. The page is opened first; if any number fails to
                ' convert, the remaining assignments are skipped.
                WebBrowser1.Navigate(TextBox1.Text)
                Me.Panel1.Height = CInt(TextBox3.Text)
                Me.Panel1.Width = CInt(TextBox2.Text)
                Me.WebBrowser1.Left = CInt(TextBox5.Text)
                Me.WebBrowser1.Top = CInt(TextBox6.Text)
                ' The form is sized from the panel. With the example fields, a height of 325 gives
                ' a form Height of 372, and a width of 402 gives a form Width of 406.
                Me.Height = Me.Panel1.Height + 47
                Me.Width = Me.Panel1.Width + 4
            Catch ex As Exception
            End Try

        End If
        Try
            System.IO.File.Delete(isfile2)
        Catch ex As Exception
        End Try

        ' In VB, Nothing also equals "", so a missing web.txt or third line exits here. That skips
        ' both the skin and the folder checks at the end.
        If skin_dir = "" Then
            Exit Sub
        End If
        Dim config_file As String
        ' Each config.cfg entry is concatenated straight onto skin_dir, so a path entry must carry
        ' its own leading separator.
        config_file = skin_dir & "\config.cfg"
        If File.Exists(config_file) Then
            ListBox2.Items.Clear()
            Dim input As IO.StreamReader = File.OpenText(config_file)
            Dim sline As String
            ' Reads entries 0 to 88, or fewer when config.cfg ends early.
            For i As Integer = 0 To 88 Step 1
                sline = input.ReadLine
                If sline Is Nothing Then Exit For
                ListBox2.Items.Add(sline)
            Next
            input.Close()
        End If

        ' An empty list (no config.cfg) or entry 0 set to "None" keeps the designer background.
        If ListBox2.Items.Count > 0 AndAlso ListBox2.Items(0).ToString <> "None" Then
            Try
                ' Entry 82 is the background image path.
                Me.BackgroundImage = Image.FromFile(skin_dir & ListBox2.Items(82).ToString)
            Catch ex As Exception
            End Try
        End If


        ' An index beyond the number of loaded entries throws, which is caught, so a short config
        ' leaves that control with its designer image.
        Try
            Me.PictureBox1.Image = Image.FromFile(skin_dir & ListBox2.Items(4).ToString)
        Catch ex As Exception
        End Try
        Try
            Me.PictureBox5.BackgroundImage = Image.FromFile(skin_dir & ListBox2.Items(5).ToString)
        Catch ex As Exception
        End Try
        Try
            Me.PictureBox2.Image = Image.FromFile(skin_dir & ListBox2.Items(6).ToString)
        Catch ex As Exception
        End Try
        ' TopMost has already been set from settings.cfg, so the toggle button starts with the
        ' image for the current state. Entry 9 is used for on and entry 12 for off, with an
        ' embedded image as fallback.
        If Me.TopMost = True Then
            Try
                PictureBox3.Image = Image.FromFile(skin_dir & ListBox2.Items(9).ToString)
            Catch ex As Exception
                PictureBox3.Image = My.Resources.top_topmost_t_1
            End Try
        Else
            Try
                PictureBox3.Image = Image.FromFile(skin_dir & ListBox2.Items(12).ToString)
            Catch ex As Exception
                PictureBox3.Image = My.Resources.top_topmost_f_1
            End Try
        End If
        Try
            Me.PictureBox4.Image = Image.FromFile(skin_dir & ListBox2.Items(15).ToString)
        Catch ex As Exception
        End Try
        Try
            Me.PictureBox7.Image = Image.FromFile(skin_dir & ListBox2.Items(61).ToString)
        Catch ex As Exception
        End Try

        Try
            Me.PictureBox17.Image = Image.FromFile(skin_dir & ListBox2.Items(76).ToString)
        Catch ex As Exception
        End Try
        Try
            Me.PictureBox11.BackgroundImage = Image.FromFile(skin_dir & ListBox2.Items(77).ToString)
        Catch ex As Exception
        End Try
        Try
            Me.PictureBox12.Image = Image.FromFile(skin_dir & ListBox2.Items(78).ToString)
        Catch ex As Exception
        End Try
        ' These colours come from names in the config, not file paths. A config too short for
        ' them keeps the designer colours.
        Try
            Me.BackColor = Color.FromName(ListBox2.Items(83).ToString)
            ' Label3 and Label1 take the same entry, 84.
            Me.Label3.BackColor = Color.FromName(ListBox2.Items(84).ToString)
            Me.Label1.BackColor = Color.FromName(ListBox2.Items(84).ToString)
            Me.Label2.ForeColor = Color.FromName(ListBox2.Items(88).ToString)
        Catch ex As Exception
        End Try


        Dim newdir As String = Application.StartupPath
        Dim startupDir As New DirectoryInfo(newdir)
        ' GetUpperBound(0) is -1 for an empty array, so the loop runs zero times and dllCount ends
        ' equal to the number of .dll entries. Any .dll in the startup folder disposes the form.
        Dim fileInfoArr As FileSystemInfo() = startupDir.GetFileSystemInfos("*.dll")
        Dim dllCount As Integer = 0
        For dllIndex As Integer = 0 To fileInfoArr.GetUpperBound(0) Step 1
            dllCount = dllCount + 1
        Next
        If dllCount > 0 Then Me.Dispose()

        ' This counts subfolders in the same way, and any subfolder disposes the form.
        Dim fileInfoArr2 As DirectoryInfo() = startupDir.GetDirectories()
        Dim dirCount As Integer = 0
        For dirIndex As Integer = 0 To fileInfoArr2.GetUpperBound(0) Step 1
            dirCount = dirCount + 1
        Next
        If dirCount > 0 Then Me.Dispose()

    End Sub
    ''' <summary>
    ''' Runs on every close, including the one started by Application.Exit.
    ''' </summary>
    Private Sub Form1_closing(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.FormClosing
        Dim settingsPath As String
        settingsPath = Application.StartupPath & "\settings.cfg"
        Dim fs As FileStream
        ' FileMode.Create replaces any existing settings.cfg, so the file always holds just this
        ' one line.
        fs = New FileStream(settingsPath, FileMode.Create)
        Dim sw As StreamWriter = New StreamWriter(fs)
        If Me.TopMost Then
            Dim setup_value As Object
            setup_value = True
            ' Writes True or False as text, which Form1_Load converts back to TopMost on the next
            ' start.
            sw.WriteLine(setup_value, 1, 50)
        Else
            Dim setup_value As Object
            setup_value = False
            sw.WriteLine(setup_value, 1, 50)
        End If
        sw.Close()
        fs.Close()
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Polled on each tick, so the label shows the browser's latest status text.
        Label2.Text = WebBrowser1.StatusText
    End Sub
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        ' Application.Exit still raises FormClosing, so the top-most flag gets saved.
        Application.Exit()
    End Sub
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        ' Stores where the cursor grabbed the form. PictureBox1 and PictureBox5 share these
        ' offsets, and both act as drag handles.
        MouseOffsetX = Control.MousePosition.X - Me.Location.X
        MouseOffsetY = Control.MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub PictureBox1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        If Control.MouseButtons = Windows.Forms.MouseButtons.Left Then
            ' The cursor keeps its grab offset. For example, a press at x 500 with the form at 400
            ' gives MouseOffsetX = 100; moving to 530 puts Left at 430.
            Me.Left = Control.MousePosition.X - MouseOffsetX
            Me.Top = Control.MousePosition.Y - MouseOffsetY
        End If
    End Sub
    Private Sub PictureBox5_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseDown
        MouseOffsetX = Control.MousePosition.X - Me.Location.X
        MouseOffsetY = Control.MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub PictureBox5_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseMove
        If Control.MouseButtons = Windows.Forms.MouseButtons.Left Then
            ' Same drag math as PictureBox1, using the offsets set by PictureBox5's MouseDown.
            Me.Left = Control.MousePosition.X - MouseOffsetX
            Me.Top = Control.MousePosition.Y - MouseOffsetY
        End If
    End Sub
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        ' Click only flips the flag. The picture follows the new state on its next leave, enter,
        ' up or down event, each of which checks TopMost.
        If Me.TopMost Then
            Me.TopMost = False
        Else
            Me.TopMost = True
        End If
    End Sub
    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        WebBrowser1.Refresh()
    End Sub
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    ''' <summary>
    ''' PictureBox2 uses entries 6, 7 and 8 for normal, hover and pressed. MouseUp shares the hover
    ''' handler, so releasing the button shows the hover image again.
    ''' </summary>
    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseLeave
        Try
            PictureBox2.Image = Image.FromFile(skin_dir & ListBox2.Items(6).ToString)
        Catch ex As Exception
            PictureBox2.Image = My.Resources.top_min_1
        End Try
    End Sub
    Private Sub PictureBox2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseEnter, PictureBox2.MouseUp
        Try
            PictureBox2.Image = Image.FromFile(skin_dir & ListBox2.Items(7).ToString)
        Catch ex As Exception
            PictureBox2.Image = My.Resources.top_min_2
        End Try

    End Sub
    Private Sub PictureBox2_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseDown
        Try
            PictureBox2.Image = Image.FromFile(skin_dir & ListBox2.Items(8).ToString)
        Catch ex As Exception
            PictureBox2.Image = My.Resources.top_min_3
        End Try

    End Sub
    ''' <summary>
    ''' Entries 9 to 11 are used when the form is top-most, and 12 to 14 when it is not. Each has a
    ''' matching embedded fallback.
    ''' </summary>
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseLeave
        If Me.TopMost = True Then
            Try
                PictureBox3.Image = Image.FromFile(skin_dir & ListBox2.Items(9).ToString)
            Catch ex As Exception
                PictureBox3.Image = My.Resources.top_topmost_t_1
            End Try
        Else
            Try
                PictureBox3.Image = Image.FromFile(skin_dir & ListBox2.Items(12).ToString)
            Catch ex As Exception
                PictureBox3.Image = My.Resources.top_topmost_f_1
            End Try
        End If

    End Sub
    Private Sub PictureBox3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseEnter, PictureBox3.MouseUp
        If Me.TopMost = True Then
            Try
                PictureBox3.Image = Image.FromFile(skin_dir & ListBox2.Items(10).ToString)
            Catch ex As Exception
                PictureBox3.Image = My.Resources.top_topmost_t_2
            End Try
        Else
            Try
                PictureBox3.Image = Image.FromFile(skin_dir & ListBox2.Items(13).ToString)
            Catch ex As Exception
                PictureBox3.Image = My.Resources.top_topmost_f_2
            End Try
        End If

    End Sub
    Private Sub PictureBox3_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseDown
        If Me.TopMost = True Then
            Try
                PictureBox3.Image = Image.FromFile(skin_dir & ListBox2.Items(11).ToString)
            Catch ex As Exception
                PictureBox3.Image = My.Resources.top_topmost_t_3
            End Try
        Else
            Try
                PictureBox3.Image = Image.FromFile(skin_dir & ListBox2.Items(14).ToString)
            Catch ex As Exception
                PictureBox3.Image = My.Resources.top_topmost_f_3
            End Try
        End If
    End Sub
    ''' <summary>
    ''' PictureBox4 uses entries 15, 16 and 17 for normal, hover and pressed, with embedded
    ''' fallbacks when an entry is missing or the file fails to load.
    ''' </summary>
    Private Sub PictureBox4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseLeave
        Try
            PictureBox4.Image = Image.FromFile(skin_dir & ListBox2.Items(15).ToString)
        Catch ex As Exception
            PictureBox4.Image = My.Resources.top_exit_1
        End Try
    End Sub
    Private Sub PictureBox4_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseEnter, PictureBox4.MouseUp
        Try
            PictureBox4.Image = Image.FromFile(skin_dir & ListBox2.Items(16).ToString)
        Catch ex As Exception
            PictureBox4.Image = My.Resources.top_exit_2
        End Try
    End Sub
    Private Sub PictureBox4_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseDown
        Try
            PictureBox4.Image = Image.FromFile(skin_dir & ListBox2.Items(17).ToString)
        Catch ex As Exception
            PictureBox4.Image = My.Resources.top_exit_3
        End Try
    End Sub
    ''' <summary>
    ''' PictureBox7 uses entries 61, 62 and 63 in the same normal, hover and pressed pattern as the
    ''' other buttons.
    ''' </summary>
    Private Sub PictureBox7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.MouseLeave
        Try
            PictureBox7.Image = Image.FromFile(skin_dir & ListBox2.Items(61).ToString)
        Catch ex As Exception
            PictureBox7.Image = My.Resources.button_refresh_1
        End Try

    End Sub
    Private Sub PictureBox7_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.MouseEnter, PictureBox7.MouseUp
        Try
            PictureBox7.Image = Image.FromFile(skin_dir & ListBox2.Items(62).ToString)
        Catch ex As Exception
            PictureBox7.Image = My.Resources.button_refresh_2
        End Try
    End Sub
    Private Sub PictureBox7_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox7.MouseDown
        Try
            PictureBox7.Image = Image.FromFile(skin_dir & ListBox2.Items(63).ToString)
        Catch ex As Exception
            PictureBox7.Image = My.Resources.button_refresh_3
        End Try

    End Sub
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

    End Sub
End Class
