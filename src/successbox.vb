''' <summary>
''' On load it takes Form1.appopacit as its opacity; Button1 only closes it.
''' </summary>
Public Class successbox

    Private Sub successbox_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Opacity = Form1.appopacit
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
