' Holds app-wide values in module fields that any code in the assembly can read and write.
Namespace AppSettings
    Module AppValues
        Public MouseOffsetX As Integer
        Public MouseOffsetY As Integer
        ''' <summary>
        ''' Stays Nothing until assigned; the offsets start at zero.
        ''' </summary>
        Public SkinFolder As String
    End Module
End Namespace
