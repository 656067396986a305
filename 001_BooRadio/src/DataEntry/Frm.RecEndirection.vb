' Form whose constructor only builds its designer-defined controls.
Imports System.Timers
Imports System.Runtime
Imports System.Security.Principal

Namespace DataEntry
Public Class DataEntryForm

    Sub New()

        InitializeComponent()

    End Sub

End Class
End Namespace
