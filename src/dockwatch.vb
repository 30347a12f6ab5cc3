''' <summary>
''' Lists the items on the dock; Form1.updateDockWatch fills it.
''' </summary>
Public Class dockwatch

    Private Sub dockwatch_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Opacity = Form1.appopacit
        Form1.updateDockWatch()
    End Sub
End Class
