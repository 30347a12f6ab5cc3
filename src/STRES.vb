''' <summary>
''' Backdrop shown behind a confirmation. RS holds the answer confrestzdrp gives.
''' </summary>
Public Class STRES
    Public RS As Boolean = False
End Class
