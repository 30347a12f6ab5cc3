''' <summary>
''' Run Program: starts what is typed (a program, document or folder). A failure is reported.
''' </summary>
Public Class rpg

    Private Sub rpg_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Opacity = Form1.appopacit
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Process.Start(TextBox1.Text)
            OngoingThing.log("[Run Program] Started " & TextBox1.Text)
            Me.Close()
        Catch ex As Exception
            OngoingThing.log("[Run Program] Unable to start " & TextBox1.Text & ": " & ex.Message.ToString)
            MsgBox("Unable to run """ & TextBox1.Text & """: " & ex.Message.ToString, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
