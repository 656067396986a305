' Binds an options dialog to two live settings. A checkbox mirrors the Enter-key flag in
' Core.AppSettings, and a trackbar mirrors the media player form's opacity as a whole-number
' percentage. Load reads the current values in, and each control event writes its change back at
' once, with no separate apply step.
Namespace BooRadio.Forms
Partial Class OptionsForm
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
        AddHandler Load, AddressOf OptionsForm_Load
        AddHandler CheckBox3.CheckedChanged, AddressOf CheckBox3_CheckedChanged
        AddHandler TrackBar2.Scroll, AddressOf TrackBar2_Scroll
    End Sub

    Private Sub OptionsForm_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        CheckBox3.Checked = Core.AppSettings.AllowEnterKey
        ' An opacity of 0.85 becomes 85. The result must lie within the trackbar's range, or the
        ' Value assignment throws.
        TrackBar2.Value = CInt(MediaPlayers.MediaPlayerForm.Opacity * 100)
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Core.AppSettings.AllowEnterKey = CheckBox3.Checked
    End Sub

    Private Sub TrackBar2_Scroll(ByVal sender As Object, ByVal e As System.EventArgs)
        MediaPlayers.MediaPlayerForm.Opacity = TrackBar2.Value / 100
    End Sub

End Class
End Namespace
