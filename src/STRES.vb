''' <summary>
''' Backdrop shown behind a confirmation. RS holds the answer confrestzdrp gives.
''' </summary>
Public Class STRES
    Public RS As Boolean = False

    Private Sub STRES_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Bounds = Screen.PrimaryScreen.Bounds
    End Sub
End Class
