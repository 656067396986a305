' Form whose constructor only builds its designer-defined controls.
Imports System.Timers
Imports System.Security.Principal


Namespace EntryForms
Public Class EntryForm
    Sub New()

        InitializeComponent()

    End Sub

End Class
End Namespace
