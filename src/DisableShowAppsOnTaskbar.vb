''' <summary>
''' Asks before the app monitor is turned off. Button2 confirms, Button1 cancels.
''' </summary>
Public Class DisableShowAppsOnTaskbar

    Private Sub DisableShowAppsOnTaskbar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Opacity = Form1.appopacit
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form1.showAppsOnTaskbar = False
        OngoingThing.log("Application monitor has been turned off.")
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
