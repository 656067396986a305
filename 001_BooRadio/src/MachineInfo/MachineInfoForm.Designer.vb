Namespace MachineInfo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MachineInfoForm
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MachineInfoForm))
        Me.MainTabs = New System.Windows.Forms.TabControl()
        Me.InfoPage = New System.Windows.Forms.TabPage()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.RefreshButton = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.SiteLink = New System.Windows.Forms.LinkLabel()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.NotesBox = New System.Windows.Forms.RichTextBox()
        Me.ProfileComboBox = New System.Windows.Forms.ComboBox()
        Me.EntryTextBox = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.MainTabs.SuspendLayout()
        Me.InfoPage.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainTabs
        '
        Me.MainTabs.Controls.Add(Me.InfoPage)
        Me.MainTabs.Controls.Add(Me.TabPage2)
        Me.MainTabs.Location = New System.Drawing.Point(2, 2)
        Me.MainTabs.Name = Global.My.Resources.Resources.Name12
        Me.MainTabs.SelectedIndex = 0
        Me.MainTabs.Size = New System.Drawing.Size(380, 460)
        Me.MainTabs.TabIndex = 0
        '
        'InfoPage
        '
        Me.InfoPage.Controls.Add(Me.Label10)
        Me.InfoPage.Controls.Add(Me.TextBox4)
        Me.InfoPage.Controls.Add(Me.Label13)
        Me.InfoPage.Controls.Add(Me.RefreshButton)
        Me.InfoPage.Controls.Add(Me.Label12)
        Me.InfoPage.Controls.Add(Me.TextBox3)
        Me.InfoPage.Controls.Add(Me.TextBox2)
        Me.InfoPage.Controls.Add(Me.TextBox1)
        Me.InfoPage.Controls.Add(Me.SiteLink)
        Me.InfoPage.Controls.Add(Me.TextBox7)
        Me.InfoPage.Controls.Add(Me.NotesBox)
        Me.InfoPage.Controls.Add(Me.ProfileComboBox)
        Me.InfoPage.Controls.Add(Me.EntryTextBox)
        Me.InfoPage.Controls.Add(Me.TextBox5)
        Me.InfoPage.Controls.Add(Me.TextBox8)
        Me.InfoPage.Controls.Add(Me.Label9)
        Me.InfoPage.Controls.Add(Me.Label8)
        Me.InfoPage.Controls.Add(Me.Label7)
        Me.InfoPage.Controls.Add(Me.Label6)
        Me.InfoPage.Controls.Add(Me.Label5)
        Me.InfoPage.Controls.Add(Me.Label4)
        Me.InfoPage.Controls.Add(Me.Label3)
        Me.InfoPage.Controls.Add(Me.Label2)
        Me.InfoPage.Controls.Add(Me.TitleLabel)
        Me.InfoPage.Location = New System.Drawing.Point(4, 22)
        Me.InfoPage.Name = Global.My.Resources.Resources.Name13
        Me.InfoPage.Padding = New System.Windows.Forms.Padding(3)
        Me.InfoPage.Size = New System.Drawing.Size(372, 434)
        Me.InfoPage.TabIndex = 0
        Me.InfoPage.Text = Global.My.Resources.Resources.String461
        Me.InfoPage.UseVisualStyleBackColor = True
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(104, 24)
        Me.TextBox4.Name = Global.My.Resources.Resources.Name14
        Me.TextBox4.Size = New System.Drawing.Size(262, 20)
        Me.TextBox4.TabIndex = 22
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Crimson
        Me.Label13.Location = New System.Drawing.Point(34, 29)
        Me.Label13.Name = Global.My.Resources.Resources.Name15
        Me.Label13.Size = New System.Drawing.Size(60, 13)
        Me.Label13.TabIndex = 21
        Me.Label13.Text = Global.My.Resources.Resources.String462
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'RefreshButton
        '
        Me.RefreshButton.Location = New System.Drawing.Point(291, 367)
        Me.RefreshButton.Name = Global.My.Resources.Resources.Name16
        Me.RefreshButton.Size = New System.Drawing.Size(75, 23)
        Me.RefreshButton.TabIndex = 20
        Me.RefreshButton.Text = Global.My.Resources.Resources.String463
        Me.RefreshButton.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(3, 352)
        Me.Label12.Name = Global.My.Resources.Resources.Name17
        Me.Label12.Size = New System.Drawing.Size(259, 86)
        Me.Label12.TabIndex = 19
        Me.Label12.Text = resources.GetString("Label12.Text")
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(104, 327)
        Me.TextBox3.Name = Global.My.Resources.Resources.Name18
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(263, 20)
        Me.TextBox3.TabIndex = 18
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(103, 301)
        Me.TextBox2.Name = Global.My.Resources.Resources.Name19
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(263, 20)
        Me.TextBox2.TabIndex = 17
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(103, 275)
        Me.TextBox1.Name = Global.My.Resources.Resources.Name20
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(263, 20)
        Me.TextBox1.TabIndex = 16
        '
        'SiteLink
        '
        Me.SiteLink.AutoSize = True
        Me.SiteLink.Location = New System.Drawing.Point(316, 233)
        Me.SiteLink.Name = Global.My.Resources.Resources.Name21
        Me.SiteLink.Size = New System.Drawing.Size(50, 13)
        Me.SiteLink.TabIndex = 15
        Me.SiteLink.TabStop = True
        Me.SiteLink.Text = Global.My.Resources.Resources.String464
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(103, 249)
        Me.TextBox7.Name = Global.My.Resources.Resources.Name22
        Me.TextBox7.Size = New System.Drawing.Size(263, 20)
        Me.TextBox7.TabIndex = 14
        '
        'NotesBox
        '
        Me.NotesBox.Location = New System.Drawing.Point(103, 129)
        Me.NotesBox.Name = Global.My.Resources.Resources.Name23
        Me.NotesBox.Size = New System.Drawing.Size(263, 75)
        Me.NotesBox.TabIndex = 13
        Me.NotesBox.Text = ""
        '
        'ProfileComboBox
        '
        Me.ProfileComboBox.FormattingEnabled = True
        Me.ProfileComboBox.Items.AddRange(New Object() {Global.My.Resources.Resources.String465, Global.My.Resources.Resources.String216, Global.My.Resources.Resources.String466})
        Me.ProfileComboBox.Location = New System.Drawing.Point(104, 102)
        Me.ProfileComboBox.Name = Global.My.Resources.Resources.Name24
        Me.ProfileComboBox.Size = New System.Drawing.Size(262, 21)
        Me.ProfileComboBox.TabIndex = 12
        Me.ProfileComboBox.Text = Global.My.Resources.Resources.String467
        '
        'EntryTextBox
        '
        Me.EntryTextBox.Location = New System.Drawing.Point(103, 210)
        Me.EntryTextBox.Name = Global.My.Resources.Resources.Name25
        Me.EntryTextBox.Size = New System.Drawing.Size(263, 20)
        Me.EntryTextBox.TabIndex = 11
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(104, 76)
        Me.TextBox5.Name = Global.My.Resources.Resources.Name26
        Me.TextBox5.Size = New System.Drawing.Size(262, 20)
        Me.TextBox5.TabIndex = 10
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(104, 50)
        Me.TextBox8.Name = Global.My.Resources.Resources.Name27
        Me.TextBox8.Size = New System.Drawing.Size(262, 20)
        Me.TextBox8.TabIndex = 9
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(55, 254)
        Me.Label9.Name = Global.My.Resources.Resources.Name28
        Me.Label9.Size = New System.Drawing.Size(38, 13)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = Global.My.Resources.Resources.String468
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label8.Location = New System.Drawing.Point(40, 331)
        Me.Label8.Name = Global.My.Resources.Resources.Name29
        Me.Label8.Size = New System.Drawing.Size(53, 13)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = Global.My.Resources.Resources.String469
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label7.Location = New System.Drawing.Point(3, 306)
        Me.Label7.Name = Global.My.Resources.Resources.Name30
        Me.Label7.Size = New System.Drawing.Size(90, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = Global.My.Resources.Resources.String470
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label6.Location = New System.Drawing.Point(10, 280)
        Me.Label6.Name = Global.My.Resources.Resources.Name31
        Me.Label6.Size = New System.Drawing.Size(83, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = Global.My.Resources.Resources.String471
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(33, 214)
        Me.Label5.Name = Global.My.Resources.Resources.Name32
        Me.Label5.Size = New System.Drawing.Size(60, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = Global.My.Resources.Resources.String472
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 132)
        Me.Label4.Name = Global.My.Resources.Resources.Name33
        Me.Label4.Size = New System.Drawing.Size(80, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = Global.My.Resources.Resources.String473
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Crimson
        Me.Label3.Location = New System.Drawing.Point(31, 106)
        Me.Label3.Name = Global.My.Resources.Resources.Name34
        Me.Label3.Size = New System.Drawing.Size(62, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = Global.My.Resources.Resources.String474
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Crimson
        Me.Label2.Location = New System.Drawing.Point(17, 79)
        Me.Label2.Name = Global.My.Resources.Resources.Name35
        Me.Label2.Size = New System.Drawing.Size(76, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = Global.My.Resources.Resources.String475
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.ForeColor = System.Drawing.Color.Crimson
        Me.TitleLabel.Location = New System.Drawing.Point(34, 55)
        Me.TitleLabel.Name = Global.My.Resources.Resources.Name36
        Me.TitleLabel.Size = New System.Drawing.Size(59, 13)
        Me.TitleLabel.TabIndex = 0
        Me.TitleLabel.Text = Global.My.Resources.Resources.String476
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.Button2)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.RichTextBox2)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = Global.My.Resources.Resources.Name37
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(372, 434)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = Global.My.Resources.Resources.String477
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(292, 392)
        Me.Button2.Name = Global.My.Resources.Resources.Name38
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 21
        Me.Button2.Text = Global.My.Resources.Resources.String463
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(3, 385)
        Me.Label14.Name = Global.My.Resources.Resources.Name39
        Me.Label14.Size = New System.Drawing.Size(259, 46)
        Me.Label14.TabIndex = 20
        Me.Label14.Text = Global.My.Resources.Resources.String478
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Location = New System.Drawing.Point(6, 39)
        Me.RichTextBox2.Name = Global.My.Resources.Resources.Name40
        Me.RichTextBox2.Size = New System.Drawing.Size(361, 343)
        Me.RichTextBox2.TabIndex = 15
        Me.RichTextBox2.Text = ""
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(15, 23)
        Me.Label11.Name = Global.My.Resources.Resources.Name41
        Me.Label11.Size = New System.Drawing.Size(68, 13)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = Global.My.Resources.Resources.String479
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font(Global.My.Resources.Resources.String480, 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label10.Location = New System.Drawing.Point(13, 4)
        Me.Label10.Name = Global.My.Resources.Resources.Name42
        Me.Label10.Size = New System.Drawing.Size(278, 15)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = Global.My.Resources.Resources.String481
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font(Global.My.Resources.Resources.String480, 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label15.Location = New System.Drawing.Point(13, 4)
        Me.Label15.Name = Global.My.Resources.Resources.Name43
        Me.Label15.Size = New System.Drawing.Size(274, 15)
        Me.Label15.TabIndex = 24
        Me.Label15.Text = Global.My.Resources.Resources.String482
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'MachineInfoForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(383, 464)
        Me.Controls.Add(Me.MainTabs)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = Global.My.Resources.Resources.Name44
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = Global.My.Resources.Resources.String483
        Me.MainTabs.ResumeLayout(False)
        Me.InfoPage.ResumeLayout(False)
        Me.InfoPage.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents MainTabs As System.Windows.Forms.TabControl
    Friend WithEvents InfoPage As System.Windows.Forms.TabPage
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ProfileComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SiteLink As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents NotesBox As System.Windows.Forms.RichTextBox
    Friend WithEvents RefreshButton As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents EntryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
End Class
End Namespace
