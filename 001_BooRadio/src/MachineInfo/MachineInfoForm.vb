' Shows details of the local machine: its name, a code made by interleaving characters of the
' processed name with a serial number read from a queried object, the first address found for the
' host name, and the text of the node selected in one of two trees on the media player form. The
' Load handler does all the work, and the refresh button reruns it.
Imports System.Net

Namespace MachineInfo
Partial Public Class MachineInfoForm

    Public Sub New()
        InitializeComponent()
        ' The button is wired here rather than with Handles, so each click reaches
        ' RefreshButton_Click.
        AddHandler RefreshButton.Click, AddressOf RefreshButton_Click
    End Sub

    Private Sub MachineInfoForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = System.Environment.MachineName
        Dim nombre As String
        nombre = System.Environment.MachineName
        ' The name goes through a fixed series of Replace calls before it is mixed with the key
        ' below.
        nombre = Replace(nombre, "", "")
        nombre = Replace(nombre, "", "")
        nombre = Replace(nombre, "", "")
        nombre = Replace(nombre, "", "")
        nombre = Replace(nombre, "", "")
        nombre = Replace(nombre, "", "")
        nombre = Replace(nombre, "", "")
        nombre = Replace(nombre, "", "")
        nombre = Replace(nombre, "", "")
        nombre = Replace(nombre, "", "")
        nombre = Replace(nombre, "", "")
        nombre = Replace(nombre, "", "")
        nombre = Replace(nombre, "", "")
        nombre = Replace(nombre, "", "")
        nombre = Replace(nombre, "", "")
        nombre = Replace(nombre, "", "")
        nombre = Replace(nombre, "", "")
        nombre = Replace(nombre, "", "")
        nombre = Replace(nombre, "", "")
        nombre = Replace(nombre, "", "")
        nombre = Replace(nombre, "", "")
        nombre = Replace(nombre, "", "")
        nombre = Replace(nombre, "", "")
        nombre = Replace(nombre, "", "")
        nombre = Replace(nombre, "", "")
        nombre = Replace(nombre, "", "")
        nombre = Replace(nombre, "", "")
        nombre = Replace(nombre, "", "")
        nombre = Replace(nombre, "", "")
        nombre = Replace(nombre, "", "")
        nombre = Replace(nombre, "", "")
        nombre = Replace(nombre, "", "")
        nombre = Replace(nombre, "", "")
        Dim ruta, key As String
        key = ""
        ruta = ""
        Dim testjeto As Object
        testjeto = GetObject("" & ruta & "")
        ' If the query yields several results, only the last SerialNumber stays in key.
        For Each i As Object In testjeto.ExecQuery("")
            key = i.SerialNumber
        Next
        Dim tamano As Integer
        ' tamano is the last index that both strings share; an empty key gives -1, so the loop is
        ' skipped and serial stays empty.
        If nombre.Length >= key.Length Then
            tamano = key.Length - 1
        Else
            tamano = nombre.Length - 1
        End If
        Dim serial As String
        serial = ""
        ' Characters at even indexes are taken in pairs, name first: for name ABCDE and key 1234,
        ' tamano is 3 and i takes 0 and 2, giving A1C3.
        For i = 0 To tamano Step 2
            serial = serial + nombre.Substring(i, 1) + key.Substring(i, 1)
        Next
        TextBox2.Text = serial
        Dim myhost As IPHostEntry = Dns.GetHostByName(Dns.GetHostName())
        Dim ipaddress As String
        ' Only the first entry of the resolved address list is shown.
        ipaddress = myhost.AddressList.GetValue(0).ToString()
        TextBox3.Text = ipaddress
        ' The connection state picks which tree on the media player form supplies the selection.
        If (Core.AppSettings.IsConnected = True) Then
            TextBox4.Text = ""
            ' Any exception here, such as no selected node, ends the handler and leaves TextBox8
            ' and TextBox5 as they were.
            Try
                If MediaPlayers.MediaPlayerForm.TreeView2.SelectedNode.Name = "" Then
                    Exit Sub
                End If
            Catch
                Exit Sub
            End Try
            ' A selected node with no parent throws here, so TextBox5 is not filled for top-level
            ' nodes.
            Try
                TextBox8.Text = MediaPlayers.MediaPlayerForm.TreeView2.SelectedNode.Parent.Text
            Catch
                Exit Sub
            End Try
            TextBox5.Text = MediaPlayers.MediaPlayerForm.TreeView2.SelectedNode.Text
        End If
        If (Core.AppSettings.IsConnected = False) Then
            TextBox4.Text = ""
            ' Same steps as above, using CategoryTree when not connected.
            Try
                If MediaPlayers.MediaPlayerForm.CategoryTree.SelectedNode.Name = "" Then
                    Exit Sub
                End If
            Catch
                Exit Sub
            End Try
            Try
                TextBox8.Text = MediaPlayers.MediaPlayerForm.CategoryTree.SelectedNode.Parent.Text
            Catch
                Exit Sub
            End Try
            TextBox5.Text = MediaPlayers.MediaPlayerForm.CategoryTree.SelectedNode.Text
        End If
    End Sub

    Private Sub RefreshButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Reusing the load handler recomputes every text box, including a new serial number query.
        MachineInfoForm_Load(sender, e)
    End Sub

    Private Sub SiteLink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles SiteLink.LinkClicked
        ' Opens the site address with the system's default handler.
        Process.Start("http://jalleto.org/dev/")
    End Sub
End Class
End Namespace
