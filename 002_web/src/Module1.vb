Module Module1
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Public skin_dir As String
    Public a As Integer
    Public b As Integer
    ''' <summary>
    ''' Starts True; stays True until something sets it False.
    ''' </summary>
    Public restart As Boolean = True


End Module
