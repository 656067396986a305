' Stand-in for COM's GetObject with Windows' WMI service behind it, which this machine has not. Found
' before Microsoft.VisualBasic's GetObject, it hands back a service whose ExecQuery answers with this
' machine's board: its serial number from the firmware where it can be read, else the machine id.
Imports System.IO

Public Module Wmi
    Public Function GetObject(ByVal PathName As String) As Object
        Return New WmiService()
    End Function

    Public Class WmiService
        Public Function ExecQuery(ByVal query As String) As Board()
            Return {New Board()}
        End Function
    End Class

    Public Class Board
        Public ReadOnly Property SerialNumber As String
            Get
                For Each source In {"/sys/class/dmi/id/board_serial", "/etc/machine-id"}
                    Try
                        Dim serial = File.ReadAllText(source).Trim()
                        If serial <> "" Then Return serial
                    Catch ex As Exception
                    End Try
                Next
                Return ""
            End Get
        End Property
    End Class
End Module
