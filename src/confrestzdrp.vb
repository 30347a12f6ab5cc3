''' <summary>
''' Confirmation: AppNM is the application that asks, apptp what it asks for. The answer goes to
''' STRES.RS, which the caller reads once ShowDialog returns.
''' </summary>
Public Class confrestzdrp
    Public AppNM As String = ""
    Public apptp As String = ""

    Private Sub confrestzdrp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Opacity = Form1.appopacit
        Label2.Text = "Application: " & AppNM
        Label3.Text = "Action: " & apptp
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        STRES.RS = True
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        STRES.RS = False
        Me.Close()
    End Sub
End Class
