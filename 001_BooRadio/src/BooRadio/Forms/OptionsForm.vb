Namespace BooRadio.Forms
Partial Class OptionsForm
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
        AddHandler Load, AddressOf OptionsForm_Load
        AddHandler CheckBox3.CheckedChanged, AddressOf CheckBox3_CheckedChanged
        AddHandler TrackBar2.Scroll, AddressOf TrackBar2_Scroll
    End Sub

End Class
End Namespace
