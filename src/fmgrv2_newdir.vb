''' <summary>
''' Asks for a name: New Folder and Rename File in fmgrv2, Rename Computer in CoreSettings. The
''' caller sets Label1 (title), Label2 (prompt) and TextBox1 (the name to start from) and reads
''' gotnm once ShowDialog returns: the name typed, or "declined" when cancelled.
''' </summary>
Public Class fmgrv2_newdir
    Public gotnm As String = "declined"

    Private Sub fmgrv2_newdir_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Opacity = Form1.appopacit
        Me.Text = Label1.Text
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        gotnm = TextBox1.Text
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        gotnm = "declined"
        Me.Close()
    End Sub
End Class
