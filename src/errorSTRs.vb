''' <summary>
''' Shared state and the error messages the tools show.
''' </summary>
Module errorSTRs
    Public IsWineSystem As Boolean = False
    Public timeout As String = "The operation timed out. Please try again."
    Public noaccess As String = "Access to this location was denied."
    Public fileNotExist As String = "The file does not exist or has been moved."
    Public dirNotExist As String = "The directory does not exist or has been moved."
End Module
