''' <summary>
''' Takes Form1.appopacit as its opacity on load; Button1 only closes the form.
''' </summary>
Public Class vboxwarning

    Private Sub vboxwarning_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Opacity = Form1.appopacit
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
