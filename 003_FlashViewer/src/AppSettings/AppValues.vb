Namespace AppSettings
    Module AppValues
        Public RetryCount As Integer
        Public MaxAttempts As Integer
        Public DisplayName As String
    End Module
End Namespace
