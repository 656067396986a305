''' <summary>
''' Shares program-wide state: a directory path, two mouse offsets, and a restart flag starting
''' True.
''' </summary>
Module Module1
    Public skin_dir As String
    Public MouseOffsetX As Integer
    Public MouseOffsetY As Integer
    Public restart As Boolean = True


End Module
