' Hosts a Flash player in a skinned window whose settings come from text files in the startup
' folder. On load it reads ontop.txt (topmost flag), state.txt (position and skin folder) and
' flash.txt (movie, FlashVars, width, height), deleting each afterwards. It then loads test.txt
' from the skin folder into FileListBox and applies images and colors by fixed line index.
' Dragging records the cursor offset in AppValues on mouse-down and moves the form on mouse-move.
' On closing only the topmost flag is written back, and a timer repeatedly taps the Control key.
Imports System.Windows.Forms.Control
Imports System.IO
Imports AppSettings
Imports ResourceAccess


Namespace FlashViewer
Public Class MainForm
    ''' <summary>
    ''' Win32 call that synthesizes a keystroke; only RefreshTimer_Tick uses it.
    ''' </summary>
    Private Declare Sub keybd_event Lib "user32.dll" (ByVal bVk As Byte, ByVal bScan As Byte, ByVal dwFlags As Long, ByVal dwExtraInfo As Long)
    Private Const VK_CONTROL As Integer = &H11
    Private Const KEYEVENTF_EXTENDEDKEY As Integer = 1
    Private Const KEYEVENTF_KEYUP As Integer = 2

    ''' <summary>
    ''' Handlers are wired here rather than with Handles; DragHandle and PictureBox17 share one
    ''' MouseMove handler, so both work as drag surfaces.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        AddHandler Me.FormClosing, AddressOf MainForm_FormClosing
        AddHandler DragHandle.MouseMove, AddressOf DragHandle_MouseMove
        AddHandler DragHandle.MouseDown, AddressOf DragHandle_MouseDown
        AddHandler PictureBox17.MouseMove, AddressOf DragHandle_MouseMove
        AddHandler PictureBox17.MouseDown, AddressOf PictureBox17_MouseDown
        AddHandler RefreshTimer.Tick, AddressOf RefreshTimer_Tick
    End Sub

    'Esta función ejecuta el código fuente "Actualizar fondo"
    Private Sub MainForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim loo As Integer
        Dim myPath As String = Application.StartupPath & "\ontop.txt"
        Dim myoReader As System.IO.StreamReader
        Dim myinfo As String
        If System.IO.File.Exists(myPath) = True Then

            'The File does exist
            'We will Read it and use Variable From it (Read)

            myoReader = System.IO.File.OpenText(myPath)

            myinfo = myoReader.ReadLine
            Try
                ' Only the first line is read; CBool accepts the "True"/"False" text that
                ' FormClosing writes, and unparseable text throws into the empty Catch, leaving
                ' TopMost at its designer value.
                If CBool(myinfo) = True Then
                    Me.TopMost = True
                Else
                    Me.TopMost = False

                End If
            Catch
            End Try



            myoReader.Close()

        End If
        Try
            ' The file is deleted whether or not it was read, so the flag lasts only until
            ' FormClosing writes it again.
            System.IO.File.Delete(myPath)
        Catch
        End Try

        FlashPlayer.AllowScriptAccess = ""
        FlashPlayer.AllowFullScreen = ""

        Dim myPath2 As String = Application.StartupPath & "\state.txt"
        Dim myinfo2 As String
        Dim myoReader2 As System.IO.StreamReader
        If System.IO.File.Exists(myPath2) = True Then
            'The File does exist

            'We will Read it and use Variable From it (Read)

            myoReader2 = System.IO.File.OpenText(myPath2)

            ' Expected lines are Left, Top, then the skin folder; a non-numeric coordinate is
            ' skipped and keeps the designer value.
            myinfo2 = myoReader2.ReadLine
            Try
                Me.Left = CInt(myinfo2)
            Catch
            End Try
            myinfo2 = myoReader2.ReadLine
            Try
                Me.Top = CInt(myinfo2)
            Catch
            End Try
            myinfo2 = myoReader2.ReadLine
            AppValues.SkinFolder = myinfo2
            myoReader2.Close()

        End If
        Try
            ' Unlike ontop.txt, state.txt is not rewritten anywhere in this form, so position and
            ' skin apply to one launch only.
            System.IO.File.Delete(myPath2)
        Catch
        End Try

        Dim myPath3 As String = Application.StartupPath & "\flash.txt"
        If System.IO.File.Exists(myPath3) = True Then
            ' Reads one character at a time and seeks the base stream to a byte offset tracked by
            ' hand, adding the UTF-8 byte count of each character, e.g. 1 for "a" and 2 for "é".
            Dim buffer As Char() = New Char(0) {}
            Dim sr As New System.IO.StreamReader(myPath3, System.Text.Encoding.UTF8)

            Dim loop3 As Integer = 1
            Dim loopchecker3 As Boolean = False
            Dim byteOffset As Integer

            ' Each carriage return advances to the next field and is not stored; every other
            ' character, including a following line feed, is appended to the current field. The
            ' loop ends after the fourth carriage return or at end of file.
            Do Until loop3 = 5

                sr.BaseStream.Seek(byteOffset, System.IO.SeekOrigin.Begin)

                If sr.Read(buffer, 0, 1) = 0 Then Exit Do

                byteOffset = byteOffset + System.Text.Encoding.UTF8.GetByteCount(buffer)

                Me.TextBox5.Text = New String(buffer)

                If loop3 < 5 Then

                    If Me.TextBox5.Text = Chr(13) Then

                        loop3 = loop3 + 1
                        loopchecker3 = True

                    End If

                    If loopchecker3 = False Then
                        If loop3 = 1 Then
                            Me.MovieUrlBox.Text = Me.MovieUrlBox.Text & New String(buffer)
                            ' Discarding the reader's buffer makes the next Read start at the
                            ' position just sought rather than from already buffered text.
                            sr.DiscardBufferedData()

                        ElseIf loop3 = 2 Then
                            Me.TextBox2.Text = Me.TextBox2.Text & New String(buffer)
                            sr.DiscardBufferedData()

                        ElseIf loop3 = 3 Then
                            Me.TextBox3.Text = Me.TextBox3.Text & New String(buffer)
                            sr.DiscardBufferedData()

                        ElseIf loop3 = 4 Then
                            Me.TextBox4.Text = Me.TextBox4.Text & New String(buffer)
                            sr.DiscardBufferedData()

                        End If

                    End If

                    loopchecker3 = False

                Else

                    loop3 = 5

                End If

            Loop
            sr.Close()
            Try
                Me.FlashPlayer.Movie = Me.MovieUrlBox.Text
                Me.FlashPlayer.FlashVars = Me.TextBox2.Text
                ' The text is converted to a number before adding, so file values 400 wide and 300
                ' high give a 404 by 326 form. Any failure in this block skips the assignments
                ' after it.
                Me.Height = Me.TextBox4.Text + 26
                Me.Width = Me.TextBox3.Text + 4
            Catch
            End Try

        End If
        Try
            System.IO.File.Delete(myPath3)
        Catch
        End Try

        If AppValues.SkinFolder = "" Then
            ' Without a skin folder none of the skinning or the .xml and folder checks below run.
            Exit Sub

        End If
        Dim configFile As String = AppValues.SkinFolder & "\test.txt"

        'Toda esta parte lee el archivo de configuración "test.txt"  y obtiene todas las rutas
        'de los archivos del tema; frames, fondo, botones, colores etc
        If System.IO.File.Exists(configFile) = True Then
            Me.FileListBox.Items.Clear()
            ' Create an instance of StreamReader to read from a file.
            Dim sline As String
            Dim sr As StreamReader = File.OpenText(configFile)
            Dim lineCount As Integer = 0
            Do

                sline = sr.ReadLine
                If sline Is Nothing Then Exit Do
                Me.FileListBox.Items.Add(sline)
                lineCount += 1
            Loop While lineCount <= 88

            sr.Close()

        End If

        'Esta parte del código especifica en que elemento de la ruta se encuentra la ruta del archivo
        'y en el next code se completa la ruta añadiendo el nombre del archivo obtenido de test.txt
        'Ej: C:\tema\fondo.jpg
        If Me.FileListBox.Items.Count > 0 AndAlso Me.FileListBox.Items(0).ToString <> "" Then
            Try
                Me.BackgroundImage = Image.FromFile(AppValues.SkinFolder & Me.FileListBox.Items(82).ToString)
            Catch
            End Try

        End If

        ' Each image is loaded in its own Try, so a missing file or a list too short for the index
        ' leaves just that control unchanged.
        Try
            Me.PictureBox17.Image = Image.FromFile(AppValues.SkinFolder & Me.FileListBox.Items(4).ToString)
        Catch
        End Try

        Try
            Me.DragHandle.BackgroundImage = Image.FromFile(AppValues.SkinFolder & Me.FileListBox.Items(5).ToString)
        Catch
        End Try
        Try
            Me.PictureBox11.Image = Image.FromFile(AppValues.SkinFolder & Me.FileListBox.Items(6).ToString)
        Catch
        End Try

        ' TopMost was set from ontop.txt above, so this picks entry 9 for topmost and entry 12
        ' otherwise, falling back to the embedded ResourceHelper.eb image.
        If TopMost = True Then
            Try
                Me.PictureBox12.Image = Image.FromFile(AppValues.SkinFolder & Me.FileListBox.Items(9).ToString)
            Catch
                Me.PictureBox12.Image = ResourceHelper.eb
            End Try

        Else
            Try
                Me.PictureBox12.Image = Image.FromFile(AppValues.SkinFolder & Me.FileListBox.Items(12).ToString)
            Catch
                Me.PictureBox12.Image = ResourceHelper.eb
            End Try

        End If

        Try
            Me.PictureBox1.Image = Image.FromFile(AppValues.SkinFolder & Me.FileListBox.Items(15).ToString)
        Catch
        End Try

        Try
            Me.PictureBox3.Image = Image.FromFile(AppValues.SkinFolder & Me.FileListBox.Items(76).ToString)
        Catch
        End Try
        Try
            Me.PictureBox4.BackgroundImage = Image.FromFile(AppValues.SkinFolder & Me.FileListBox.Items(77).ToString)
        Catch
        End Try
        Try
            Me.PictureBox5.Image = Image.FromFile(AppValues.SkinFolder & Me.FileListBox.Items(78).ToString)

        Catch
        End Try
        Try
            ' Colors are looked up by name; entry 83 colors the form and entry 84 both LeftBorder
            ' and Label3.
            Me.BackColor = System.Drawing.Color.FromName(Me.FileListBox.Items(83).ToString)


            Me.LeftBorder.BackColor = Color.FromName(Me.FileListBox.Items(84).ToString)
            Me.Label3.BackColor = Color.FromName(Me.FileListBox.Items(84).ToString)
        Catch
        End Try

        Dim dir As New IO.DirectoryInfo(Application.StartupPath)
        Dim xmlCount As Integer
        Dim files() As IO.FileSystemInfo
        ' More than two .xml files in the startup folder dispose the form; execution still
        ' continues into the folder check below.
        files = dir.GetFileSystemInfos("*.xml")
        For loo = 0 To files.GetUpperBound(0)


            xmlCount = xmlCount + 1


        Next loo

        If xmlCount > 2 Then

            Me.Dispose()

        End If

        Dim dirx As String = Application.StartupPath
        Dim diry As New IO.DirectoryInfo(dirx)
        Dim filez() As IO.DirectoryInfo
        filez = diry.GetDirectories()
        Dim dirCount As Integer

        For loo = 0 To filez.GetUpperBound(0)

            dirCount = dirCount + 1

        Next loo

        If dirCount > 0 Then
            ' Any subdirectory in the startup folder also disposes the form.
            Me.Dispose()
        End If

    End Sub

#Region " Movement And Cursor "

    ''' <summary>
    ''' Stores the cursor's offset from the form corner in screen coordinates. E.g. cursor (500,300)
    ''' and form (450,280) give offset (50,20); moving the cursor to (600,350) then puts the form at
    ''' (550,330).
    ''' </summary>
    Private Sub PictureBox17_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        AppValues.MouseOffsetX = MousePosition.X - Me.Location.X
        AppValues.MouseOffsetY = MousePosition.Y - Me.Location.Y


    End Sub

    Private Sub DragHandle_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        PictureBox17_MouseDown(sender, e)
    End Sub

    Private Sub DragHandle_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' The current button state is read from MouseButtons, so moving only happens while the
        ' left button is held.
        If MouseButtons = Windows.Forms.MouseButtons.Left Then
            Me.Left = MousePosition.X - AppValues.MouseOffsetX
            Me.Top = MousePosition.Y - AppValues.MouseOffsetY
        End If
    End Sub
#End Region

    Private Sub MainForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        ' False overwrites the file, and WriteLine of a Boolean writes the text that MainForm_Load
        ' reads back with CBool.
        Dim myWriter As New System.IO.StreamWriter(Application.StartupPath & "\ontop.txt", False)
        myWriter.WriteLine(Me.TopMost)
        myWriter.Close()
    End Sub

    Private Sub RefreshTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Each tick sends Control down and then up, so the key is never left held.
        keybd_event(VK_CONTROL, 0, KEYEVENTF_EXTENDEDKEY, 0)
        keybd_event(VK_CONTROL, 0, KEYEVENTF_EXTENDEDKEY Or KEYEVENTF_KEYUP, 0)
    End Sub


End Class
End Namespace
