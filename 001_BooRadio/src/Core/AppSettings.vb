' Keeps process-wide state in module fields that the forms share, such as drag offsets and
' tree-key flags, and offers a single-instance check.
Imports System.Threading
Imports System.Security.Principal
Namespace Core
Module AppSettings
    Public MouseOffsetX As Single
    Public MouseOffsetY As Single
    Public ScaleX As Single
    Public ScaleY As Single
    Public InstanceMutex As Threading.Mutex
    Public Caption As String
    ''' <summary>
    ''' Integer literals given to String fields become their text, so ProductCode starts as "0", and
    ''' Version and Mode likewise.
    ''' </summary>
    Public ProductCode As String = 0
    Public IsConnected As Boolean
    Public AllowRootEdit As Boolean
    Public AllowEnterKey As Boolean
    Public IsMinimized As Boolean
    Public IsLoggedIn As Boolean
    Public IsStarted As Boolean = False
    Public RetryCount As Integer
    Public MaxRetries As Integer
    Public Attempts As Integer
    Public Delay As Integer
    Public Language As String
    Public Region As String
    Public Index As Integer = 0
    Public Position As Integer = 0
    Public Version As String = 0
    Public Offset As Integer = 0
    Public Tag As String
    Public Salt As String = "wasladsxfmtrikwepqitpelm"
    Public Label As String
    Public Profile As String = "tiviset"
    Public Mode As String = 1
    Public Endpoint As String
    Public IsUpdated As Boolean = False
    ''' <summary>
    ''' Returns True only when this call created the named system mutex, so a second running copy
    ''' gets False; InstanceMutex keeps the mutex referenced.
    ''' </summary>
    Public Function IsFirstInstance() As Boolean
        Dim createdNew As Boolean = False
        InstanceMutex = New Threading.Mutex(False, StringDecoder.Decode(""), createdNew)
        Return createdNew
    End Function
End Module
End Namespace
