' Hosts a Shockwave Flash control in a borderless, skinnable window whose launch options come from
' one-shot text files beside the executable. Load reads settings.cfg for the on-top flag,
' flash.txt for position and skin folder, and flash2.txt for movie, FlashVars and size, deleting
' each file after reading it. The skin's config.cfg lines are kept in ListBox2. Load and the title
' button handlers both read images from those indices, and the buttons fall back to embedded
' resources. Picture boxes and a label drag or resize the window, and Save_Settings writes the
' on-top flag back for the next launch.
Imports System.IO
Imports System.Text
Imports System.Drawing.Drawing2D


Namespace flash

Public Class Form1

    ''' <summary>
    ''' Each input file is read and then deleted. A later launch without new files keeps the
    ''' designer values, apart from settings.cfg, which Save_Settings writes again.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim save_file As String
        save_file = Application.StartupPath & "\settings.cfg"
        If File.Exists(save_file) Then

            Dim file_r As System.IO.StreamReader
            Dim out1 As String
            file_r = File.OpenText(save_file)
            out1 = file_r.ReadLine


            Try
                ' out1 becomes a Boolean through VB's implicit string conversion, so "True" sets
                ' the flag and "False" clears it. Text that does not convert throws and is
                ' swallowed, which leaves TopMost at its designer value.
                If out1 Then
                    Me.TopMost = True
                Else
                    Me.TopMost = False
                End If
            Catch
            End Try
            file_r.Close()
        End If

        Try
            ' The file is removed whether or not it was read. A fresh one is written on closing or
            ' when a resize drag ends.
            File.Delete(save_file)
        Catch
        End Try

        AxShockwaveFlash1.AllowScriptAccess = "always"
        AxShockwaveFlash1.AllowFullScreen = "true"

        Dim Rfile_1 As String
        Rfile_1 = Application.StartupPath & "\flash.txt"

        ' flash.txt lines are left, top and the skin folder. A left or top that is not an integer
        ' is ignored, like a bad settings.cfg.
        If File.Exists(Rfile_1) Then
            Dim file_read As System.IO.StreamReader
            Dim fileread As String
            file_read = File.OpenText(Rfile_1)
            fileread = file_read.ReadLine
            Try
                Me.Left = CInt(fileread)
            Catch
            End Try

            fileread = file_read.ReadLine
            Try
                Me.Top = CInt(fileread)
            Catch
            End Try

            fileread = file_read.ReadLine
            ' skin_dir keeps the third line as read, and it is Nothing when the file has only two
            ' lines. VB treats Nothing as equal to "", so the skin section below is then skipped.
            skin_dir = fileread

            file_read.Close()
        End If

        Try
            File.Delete(Rfile_1)
        Catch
        End Try

        Dim Rfile_2 As String
        Rfile_2 = Application.StartupPath & "\flash2.txt"

        If File.Exists(Rfile_2) Then


            Dim s As System.IO.Stream
            ' buf holds one character, and each pass of the loop reads exactly one character into
            ' it.
            Dim buf(0) As Char

            Dim file_read As System.IO.StreamReader
            s = File.OpenRead(Rfile_2)
            file_read = New StreamReader(s, System.Text.Encoding.UTF8)
            Dim i As Integer
            Dim byteOffset As Integer
            Dim check As Boolean


            ' flash2.txt holds four fields, each ended by "|": movie, FlashVars, width, height,
            ' for example "a.swf|x=1|400|300|". The loop ends after the fourth "|" or at the end
            ' of the file.
            i = 1
            check = False
            Do Until i >= 5
                ' Each step seeks the base stream to byteOffset, which advances by the UTF-8 bytes of
                ' each character read.
                file_read.BaseStream.Seek(byteOffset, SeekOrigin.Begin)
                ' A read of zero characters means end of file. A file with fewer than four "|"
                ' therefore still leaves the loop, keeping whatever fields it has read so far.
                If file_read.Read(buf, 0, 1) = 0 Then Exit Do
                ' For example, "é" counts 2 bytes, so the next seek skips both of them, while an
                ' ASCII character advances the offset by 1.
                byteOffset += Encoding.UTF8.GetByteCount(buf)

                ' TextBox5 holds only the latest character, so that it can be compared with "|".
                TextBox5.Text = New String(buf)
                If i < 5 Then


                    ' A "|" moves on to the next field and sets check, so the separator itself is
                    ' not appended. Tracing "a.swf|x": i stays 1 for a.swf, becomes 2 at the "|",
                    ' and x goes to TextBox2.
                    If TextBox5.Text = "|" Then
                        i += 1
                        check = True
                    End If
                    If check = False Then
                        If i = 1 Then
                            TextBox1.Text = TextBox1.Text & New String(buf)
                            ' Dropping the reader's buffer makes the next Read start at the seeked
                            ' offset rather than from data the reader has already buffered.
                            file_read.DiscardBufferedData()
                        ElseIf i = 2 Then
                            TextBox2.Text = TextBox2.Text & New String(buf)
                            file_read.DiscardBufferedData()
                        ElseIf i = 3 Then
                            TextBox3.Text = TextBox3.Text & New String(buf)
                            file_read.DiscardBufferedData()
                        ElseIf i = 4 Then
                            TextBox4.Text = TextBox4.Text & New String(buf)
                            file_read.DiscardBufferedData()
                        End If

                    End If
                    ' check is reset after every character, so only the "|" itself is skipped.
                    check = False
                Else
                    i = 5
                End If

            Loop
            ' Only s is closed. file_read wraps s and is not used after this point.
            s.Close()

            Try
                ' The Flash control sits at (2,20) in a 406x350 client, sized 402x324 and anchored
                ' on all sides, so the window adds 4 horizontally and 26 vertically. A 400x300
                ' request gives a 404x326 window and a 400x300 movie. The movie and FlashVars are
                ' set first, so a size that fails to convert leaves only the size.
                AxShockwaveFlash1.Movie = TextBox1.Text
                AxShockwaveFlash1.FlashVars = TextBox2.Text
                ' Height is set before Width, so a width that fails to convert still leaves the
                ' new height in place.
                Me.Height = CDbl(TextBox4.Text) + 26
                Me.Width = CDbl(TextBox3.Text) + 4
            Catch
            End Try
        End If

        Try
            File.Delete(Rfile_2)
        Catch
        End Try

        If skin_dir = "" Then
        Else
            Dim sFile2 As String
            sFile2 = skin_dir & "\config.cfg"
            If File.Exists(sFile2) Then
                ' ListBox2 serves as the store for the skin's lines. The hover and press handlers
                ' read the same indices again later.
                ListBox2.Items.Clear()
                Dim file_read As System.IO.StreamReader
                Dim fileread As String
                file_read = File.OpenText(sFile2)
                ' Up to 89 lines are read, numbered 0 to 88. Indices used: 0 is "None" or not, 4
                ' to 17 are title bar images, 76 to 78 are bottom bar images, 82 is the
                ' background, and 83 and 84 are color names. Image entries are appended to
                ' skin_dir with no separator, so each must begin with "\".
                For i3 As Integer = 0 To 88
                    fileread = file_read.ReadLine
                    ' A shorter file stops early and leaves fewer entries. Any later read past the
                    ' end throws and is caught, so that image keeps its current value.
                    If fileread Is Nothing Then Exit For
                    Me.ListBox2.Items.Add(fileread)
                Next
                file_read.Close()
            End If

            ' This runs only when a skin folder was named. Without config.cfg there ListBox2 stays
            ' empty, and each entry read below fails in its Try.
            If ListBox2.Items.Count = 0 OrElse ListBox2.Items.Item(0).ToString = "None" Then
                'nothing
            Else
                Try
                    ' Only the background depends on entry 0. The title bar, bottom bar and color
                    ' entries below are applied even when entry 0 is "None".
                    Me.BackgroundImage = System.Drawing.Image.FromFile(skin_dir & ListBox2.Items.Item(82).ToString)
                Catch
                End Try

            End If

            Try
                PictureBox1.Image = System.Drawing.Image.FromFile(skin_dir & ListBox2.Items.Item(4).ToString)
            Catch
            End Try

            Try
                ' Entry 5 goes to BackgroundImage rather than Image, so the picture box's
                ' background layout decides how it is drawn.
                PictureBox5.BackgroundImage = System.Drawing.Image.FromFile(skin_dir & ListBox2.Items.Item(5).ToString)
            Catch
            End Try

            Try
                PictureBox2.Image = System.Drawing.Image.FromFile(skin_dir & ListBox2.Items.Item(6).ToString)
            Catch
            End Try

            ' The on-top button has two image sets: entries 9 to 11 when TopMost is set and 12 to
            ' 14 when it is not. The resting image is picked from the flag read from settings.cfg,
            ' with an embedded resource as fallback.
            If Me.TopMost = True Then
                Try
                    PictureBox3.Image = System.Drawing.Image.FromFile(skin_dir & ListBox2.Items.Item(9).ToString)
                Catch
                    PictureBox3.Image = My.Resources.top_topmost_t_1
                End Try
            Else
                Try
                    PictureBox3.Image = System.Drawing.Image.FromFile(skin_dir & ListBox2.Items.Item(12).ToString)
                Catch
                    PictureBox3.Image = My.Resources.top_topmost_f_1
                End Try
            End If


            Try
                PictureBox4.Image = System.Drawing.Image.FromFile(skin_dir & ListBox2.Items.Item(15).ToString)
            Catch
            End Try

            Try
                ' Entries 76 to 78 dress the bottom bar. PictureBox11 and PictureBox12 also serve
                ' as the height and corner resize handles below.
                PictureBox17.Image = System.Drawing.Image.FromFile(skin_dir & ListBox2.Items.Item(76).ToString)
            Catch
            End Try

            Try
                PictureBox11.BackgroundImage = System.Drawing.Image.FromFile(skin_dir & ListBox2.Items.Item(77).ToString)
            Catch
            End Try

            Try
                PictureBox12.Image = System.Drawing.Image.FromFile(skin_dir & ListBox2.Items.Item(78).ToString)
            Catch
            End Try

            ' Entries 83 and 84 are color names. Entry 84 colors both one-pixel side borders. A
            ' config too short for them keeps the designer colors.
            Try
                Me.BackColor = System.Drawing.Color.FromName(ListBox2.Items.Item(83).ToString)
                Me.Label3.BackColor = System.Drawing.Color.FromName(ListBox2.Items.Item(84).ToString)
                Me.Label1.BackColor = System.Drawing.Color.FromName(ListBox2.Items.Item(84).ToString)
            Catch
            End Try


            Dim strPath As String
            Dim diInfo As IO.DirectoryInfo
            Dim intLoop As Integer
            Dim dllCount, dirCount As Integer

            '設定欲搜尋的資料夾路徑 
            strPath = Application.StartupPath

            '取得該資料夾路徑的資料：建立 DirectoryInfo 物件 
            diInfo = New IO.DirectoryInfo(strPath)

            '取得該資料夾路徑符合條件的檔案： 篩選條件，參數 pattern，支援 Wildcard 字元，如 "*.*"，為 FileSystemInfos 物件陣列 
            Dim fsiInfos() As IO.FileSystemInfo
            ' Only files in the startup folder itself that match *.dll are counted.
            fsiInfos = diInfo.GetFileSystemInfos("*.dll")

            '迴圈：由 0 到 UpperBound，為搜尋到的檔案數（如果沒有符合條件的檔案存在，則 UpperBound 會是 -1，始終會略過 For 迴圈，因為起始值大於終止值） 
            For intLoop = 0 To fsiInfos.GetUpperBound(0)
                ' The loop only counts, so dllCount ends equal to fsiInfos.Length. With three .dll
                ' files it is 3, which is above 2 and disposes the form.
                dllCount += 1
            Next

            If dllCount > 2 Then
                ' Disposing the form during Load ends it. These folder checks sit inside the skin
                ' branch, so they run only when flash.txt named a skin folder.
                Me.Dispose()
            End If

            Dim fsiInfo2() As IO.FileSystemInfo
            Dim intLoop2 As Integer

            ' GetDirectories lists the immediate subfolders of the startup folder. A single one
            ' makes dirCount 1 and disposes the form.
            fsiInfo2 = diInfo.GetDirectories

            For intLoop2 = 0 To fsiInfo2.GetUpperBound(0)
                dirCount += 1
            Next

            If dirCount > 0 Then
                Me.Dispose()
            End If

        End If

    End Sub


    ''' <summary>
    ''' Any close, including one through Application.Exit from the exit button, saves the on-top
    ''' flag.
    ''' </summary>
    Private Sub Form1_closing(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.FormClosing


        Save_Settings()


    End Sub

    Private Sub PictureBox4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        Application.Exit()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        ' MouseOffsetX and MouseOffsetY hold the cursor offset from the window corner at press
        ' time. Example: cursor at 500 with Left 450 gives MouseOffsetX = 50, and moving to 600
        ' gives Left = 550.
        MouseOffsetX = MousePosition.X - Me.Location.X '相對滑鼠位置＝滑鼠螢幕位置－容器的螢幕位置 
        MouseOffsetY = MousePosition.Y - Me.Location.Y '相對滑鼠位置＝滑鼠螢幕位置－容器的螢幕位置 
    End Sub

    ''' <summary>
    ''' While the left button is held, Left and Top follow the cursor minus the offset stored at
    ''' MouseDown.
    ''' </summary>
    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        If Control.MouseButtons = Windows.Forms.MouseButtons.Left Then
            Me.Left = MousePosition.X - MouseOffsetX
            Me.Top = MousePosition.Y - MouseOffsetY

        End If
    End Sub



    ''' <summary>
    ''' PictureBox5 shares the offset fields with PictureBox1, so either title bar part drags the
    ''' window.
    ''' </summary>
    Private Sub PictureBox5_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseDown
        MouseOffsetX = MousePosition.X - Me.Location.X '相對滑鼠位置＝滑鼠螢幕位置－容器的螢幕位置 
        MouseOffsetY = MousePosition.Y - Me.Location.Y '相對滑鼠位置＝滑鼠螢幕位置－容器的螢幕位置 
    End Sub

    Private Sub PictureBox5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseMove
        If Control.MouseButtons = Windows.Forms.MouseButtons.Left Then
            Me.Left = MousePosition.X - MouseOffsetX
            Me.Top = MousePosition.Y - MouseOffsetY

        End If
    End Sub

    ''' <summary>
    ''' Label1 resizes the window from its right side: the width becomes the cursor's distance from
    ''' the window's left edge. For example, a cursor at 900 with Left 450 gives Width 450.
    ''' </summary>
    Private Sub Label1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseMove
        If Control.MouseButtons = Windows.Forms.MouseButtons.Left Then
            Me.Width = MousePosition.X - Me.Location.X

        End If
    End Sub

    Private Sub Label1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseUp
        ' Save_Settings stores only the on-top flag, so the new width itself is not written.
        Save_Settings()
    End Sub


    Private Sub PictureBox11_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox11.MouseMove
        If Control.MouseButtons = Windows.Forms.MouseButtons.Left Then
            ' Height becomes the cursor's distance from the window top. For example, cursor Y 700
            ' with Top 100 gives Height 600.
            Me.Height = MousePosition.Y - Me.Location.Y

        End If
    End Sub

    Private Sub PictureBox11_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox11.MouseUp
        Save_Settings()
    End Sub

    Private Sub PictureBox12_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox12.MouseMove
        If Control.MouseButtons = Windows.Forms.MouseButtons.Left Then
            ' Both dimensions follow the cursor, which makes this picture box a corner handle.
            Me.Width = MousePosition.X - Me.Location.X
            Me.Height = MousePosition.Y - Me.Location.Y

        End If
    End Sub

    Private Sub PictureBox12_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox12.MouseUp
        Save_Settings()
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        ' Windows Forms raises Click before MouseUp, so the MouseUp handler then shows the hover
        ' image for the new state. The flag reaches settings.cfg only when Save_Settings next
        ' runs.
        If Me.TopMost Then
            Me.TopMost = False
        Else
            Me.TopMost = True
        End If


    End Sub

    ''' <summary>
    ''' FileMode.Create creates or truncates settings.cfg, so after each save the file holds the
    ''' single line written here.
    ''' </summary>
    Public Sub Save_Settings()
        Dim out2 As Object
        Dim WriteString As String
        WriteString = Application.StartupPath & "\settings.cfg"
        Dim fs As New FileStream(WriteString, FileMode.Create)

        Dim sw As New StreamWriter(fs)

        If Me.TopMost = True Then
            out2 = True
            ' out2 is an Object, so this call is bound at run time and the Boolean becomes the
            ' format string. "True" and "False" contain no placeholders, so only that word is
            ' written and the 1 and 50 add nothing. Load's implicit conversion reads the word
            ' back.
            sw.WriteLine(out2, 1, 50)
        Else
            out2 = False
            sw.WriteLine(out2, 1, 50)
        End If
        ' Closing the writer flushes the buffered line to the file.
        sw.Close()
        fs.Close()

    End Sub


    ''' <summary>
    ''' Each title button has three images: resting on MouseLeave, hover on MouseEnter and MouseUp,
    ''' and pressed on MouseDown. For the minimize button these are skin entries 6, 7 and 8, each
    ''' falling back to an embedded resource when the entry or its file is missing.
    ''' </summary>
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseLeave
        Try
            PictureBox2.Image = System.Drawing.Image.FromFile(skin_dir & ListBox2.Items.Item(6).ToString)
        Catch ex As Exception
            PictureBox2.Image = My.Resources.top_min_1
        End Try
    End Sub

    Private Sub PictureBox2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseUp, PictureBox2.MouseEnter
        Try
            PictureBox2.Image = System.Drawing.Image.FromFile(skin_dir & ListBox2.Items.Item(7).ToString)
        Catch ex As Exception
            PictureBox2.Image = My.Resources.top_min_2
        End Try
    End Sub

    Private Sub PictureBox2_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseDown
        Try
            PictureBox2.Image = System.Drawing.Image.FromFile(skin_dir & ListBox2.Items.Item(8).ToString)
        Catch ex As Exception
            PictureBox2.Image = My.Resources.top_min_3
        End Try
    End Sub

    ''' <summary>
    ''' The resting image follows the current flag: entry 9 when the window is on top and entry 12
    ''' when it is not.
    ''' </summary>
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseLeave
        If Me.TopMost = True Then
            Try
                PictureBox3.Image = System.Drawing.Image.FromFile(skin_dir & ListBox2.Items.Item(9).ToString)
            Catch ex As Exception
                PictureBox3.Image = My.Resources.top_topmost_t_1
            End Try
        Else
            Try
                PictureBox3.Image = System.Drawing.Image.FromFile(skin_dir & ListBox2.Items.Item(12).ToString)
            Catch ex As Exception
                PictureBox3.Image = My.Resources.top_topmost_f_1
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Hover uses entry 10 when the window is on top and 13 when it is not. The handler also runs
    ''' on MouseUp, after Click has toggled the flag.
    ''' </summary>
    Private Sub PictureBox3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseUp, PictureBox3.MouseEnter
        If Me.TopMost = True Then
            Try
                PictureBox3.Image = System.Drawing.Image.FromFile(skin_dir & ListBox2.Items.Item(10).ToString)
            Catch ex As Exception
                PictureBox3.Image = My.Resources.top_topmost_t_2
            End Try

        Else
            Try
                PictureBox3.Image = System.Drawing.Image.FromFile(skin_dir & ListBox2.Items.Item(13).ToString)
            Catch ex As Exception
                PictureBox3.Image = My.Resources.top_topmost_f_2
            End Try
        End If

    End Sub

    Private Sub PictureBox3_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseDown

        ' Pressed uses entry 11 when the window is on top and 14 when it is not.
        If Me.TopMost = True Then
            Try
                PictureBox3.Image = System.Drawing.Image.FromFile(skin_dir & ListBox2.Items.Item(11).ToString)
            Catch ex As Exception
                PictureBox3.Image = My.Resources.top_topmost_t_3
            End Try
        Else
            Try
                PictureBox3.Image = System.Drawing.Image.FromFile(skin_dir & ListBox2.Items.Item(14).ToString)
            Catch ex As Exception
                PictureBox3.Image = My.Resources.top_topmost_f_3
            End Try
        End If


    End Sub

    ''' <summary>
    ''' The exit button uses entries 15, 16 and 17 for resting, hover and pressed, with embedded
    ''' resources as fallback.
    ''' </summary>
    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseLeave
        Try
            PictureBox4.Image = System.Drawing.Image.FromFile(skin_dir & ListBox2.Items.Item(15).ToString)
        Catch ex As Exception
            PictureBox4.Image = My.Resources.top_exit_1
        End Try
    End Sub

    Private Sub PictureBox4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseUp, PictureBox4.MouseEnter
        Try
            PictureBox4.Image = System.Drawing.Image.FromFile(skin_dir & ListBox2.Items.Item(16).ToString)
        Catch ex As Exception
            PictureBox4.Image = My.Resources.top_exit_2
        End Try
    End Sub

    Private Sub PictureBox4_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseDown
        Try
            PictureBox4.Image = System.Drawing.Image.FromFile(skin_dir & ListBox2.Items.Item(17).ToString)
        Catch ex As Exception
            PictureBox4.Image = My.Resources.top_exit_3
        End Try
    End Sub

End Class

End Namespace
