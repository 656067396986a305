Namespace FlashViewer
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.FlashPlayer = New AxShockwaveFlashObjects.AxShockwaveFlash()
        Me.MovieUrlBox = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.LeftBorder = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.DragHandle = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.FileListBox = New System.Windows.Forms.ListBox()
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me.components)
        CType(Me.FlashPlayer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DragHandle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FlashPlayer
        '
        Me.FlashPlayer.AllowDrop = True
        Me.FlashPlayer.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FlashPlayer.Enabled = True
        Me.FlashPlayer.Location = New System.Drawing.Point(2, 20)
        Me.FlashPlayer.Name = ""
        Me.FlashPlayer.OcxState = CType(resources.GetObject(""), System.Windows.Forms.AxHost.State)
        Me.FlashPlayer.Size = New System.Drawing.Size(402, 324)
        Me.FlashPlayer.TabIndex = 0
        '
        'MovieUrlBox
        '
        Me.MovieUrlBox.Location = New System.Drawing.Point(28, 24)
        Me.MovieUrlBox.Name = ""
        Me.MovieUrlBox.Size = New System.Drawing.Size(14, 20)
        Me.MovieUrlBox.TabIndex = 1
        Me.MovieUrlBox.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(28, 50)
        Me.TextBox2.Name = ""
        Me.TextBox2.Size = New System.Drawing.Size(14, 20)
        Me.TextBox2.TabIndex = 2
        Me.TextBox2.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(28, 76)
        Me.TextBox3.Name = ""
        Me.TextBox3.Size = New System.Drawing.Size(14, 20)
        Me.TextBox3.TabIndex = 3
        Me.TextBox3.Visible = False
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(28, 102)
        Me.TextBox4.Name = ""
        Me.TextBox4.Size = New System.Drawing.Size(14, 20)
        Me.TextBox4.TabIndex = 4
        Me.TextBox4.Visible = False
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(28, 128)
        Me.TextBox5.Name = ""
        Me.TextBox5.Size = New System.Drawing.Size(14, 20)
        Me.TextBox5.TabIndex = 5
        Me.TextBox5.Visible = False
        '
        'LeftBorder
        '
        Me.LeftBorder.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LeftBorder.BackColor = System.Drawing.Color.Black
        Me.LeftBorder.Location = New System.Drawing.Point(0, 18)
        Me.LeftBorder.Name = ""
        Me.LeftBorder.Size = New System.Drawing.Size(1, 326)
        Me.LeftBorder.TabIndex = 1060
        Me.LeftBorder.Text = ""
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.BackColor = System.Drawing.Color.Black
        Me.Label3.Cursor = System.Windows.Forms.Cursors.SizeWE
        Me.Label3.Location = New System.Drawing.Point(405, 18)
        Me.Label3.Name = ""
        Me.Label3.Size = New System.Drawing.Size(1, 326)
        Me.Label3.TabIndex = 1061
        Me.Label3.Text = ""
        '
        'PictureBox5
        '
        Me.PictureBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.SizeNWSE
        Me.PictureBox5.Image = Global.ResourceAccess.ResourceHelper.dp
        Me.PictureBox5.Location = New System.Drawing.Point(396, 344)
        Me.PictureBox5.Name = ""
        Me.PictureBox5.Size = New System.Drawing.Size(10, 6)
        Me.PictureBox5.TabIndex = 1059
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.BackgroundImage = Global.ResourceAccess.ResourceHelper.dm
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.SizeNS
        Me.PictureBox4.Location = New System.Drawing.Point(10, 344)
        Me.PictureBox4.Name = ""
        Me.PictureBox4.Size = New System.Drawing.Size(386, 6)
        Me.PictureBox4.TabIndex = 1058
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.BackgroundImage = Global.ResourceAccess.ResourceHelper.dn
        Me.PictureBox3.Location = New System.Drawing.Point(0, 344)
        Me.PictureBox3.Name = ""
        Me.PictureBox3.Size = New System.Drawing.Size(10, 6)
        Me.PictureBox3.TabIndex = 1057
        Me.PictureBox3.TabStop = False
        '
        'DragHandle
        '
        Me.DragHandle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DragHandle.BackColor = System.Drawing.Color.Transparent
        Me.DragHandle.BackgroundImage = Global.ResourceAccess.ResourceHelper.du
        Me.DragHandle.Location = New System.Drawing.Point(130, 0)
        Me.DragHandle.Name = ""
        Me.DragHandle.Size = New System.Drawing.Size(228, 18)
        Me.DragHandle.TabIndex = 1053
        Me.DragHandle.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox1.Image = Global.ResourceAccess.ResourceHelper.dq
        Me.PictureBox1.Location = New System.Drawing.Point(390, 0)
        Me.PictureBox1.Name = ""
        Me.PictureBox1.Size = New System.Drawing.Size(16, 18)
        Me.PictureBox1.TabIndex = 1052
        Me.PictureBox1.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox12.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox12.Image = Global.ResourceAccess.ResourceHelper.dy
        Me.PictureBox12.Location = New System.Drawing.Point(374, 0)
        Me.PictureBox12.Name = ""
        Me.PictureBox12.Size = New System.Drawing.Size(16, 18)
        Me.PictureBox12.TabIndex = 1051
        Me.PictureBox12.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox11.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox11.Image = Global.ResourceAccess.ResourceHelper.dv
        Me.PictureBox11.Location = New System.Drawing.Point(358, 0)
        Me.PictureBox11.Name = ""
        Me.PictureBox11.Size = New System.Drawing.Size(16, 18)
        Me.PictureBox11.TabIndex = 1050
        Me.PictureBox11.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox17.Image = Global.ResourceAccess.ResourceHelper.dt
        Me.PictureBox17.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox17.Name = ""
        Me.PictureBox17.Size = New System.Drawing.Size(130, 18)
        Me.PictureBox17.TabIndex = 1049
        Me.PictureBox17.TabStop = False
        '
        'FileListBox
        '
        Me.FileListBox.FormattingEnabled = True
        Me.FileListBox.Location = New System.Drawing.Point(12, 27)
        Me.FileListBox.Name = ""
        Me.FileListBox.Size = New System.Drawing.Size(18, 17)
        Me.FileListBox.TabIndex = 1062
        Me.FileListBox.Visible = False
        '
        'RefreshTimer
        '
        Me.RefreshTimer.Enabled = True
        Me.RefreshTimer.Interval = 30000
        '
        'MainForm
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(406, 350)
        Me.Controls.Add(Me.FlashPlayer)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LeftBorder)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.DragHandle)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.MovieUrlBox)
        Me.Controls.Add(Me.FileListBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject(""), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(150, 110)
        Me.Name = ""
        Me.Text = ""
        CType(Me.FlashPlayer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DragHandle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FlashPlayer As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MovieUrlBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents DragHandle As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LeftBorder As System.Windows.Forms.Label
    Friend WithEvents FileListBox As System.Windows.Forms.ListBox
    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
End Class
End Namespace
