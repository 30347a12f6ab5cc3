''' <summary>
''' Create New File in fmgrv2: a file name (TextBox1) and its text (TextBox2). answer is "write" once
''' the user chose Create; the caller then writes the file.
''' </summary>
Public Class fmgrv2_cnf
    Public answer As String = ""

    Private Sub fmgrv2_cnf_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Opacity = Form1.appopacit
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        answer = "write"
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
