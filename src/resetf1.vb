''' <summary>
''' Reload F1: asks through confrestzdrp, then restarts TalneVia as "Restart TalneVia" does.
''' </summary>
Public Class resetf1

    Private Sub resetf1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Opacity = Form1.appopacit
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        STRES.Show()
        Dim confirm As New confrestzdrp()
        confirm.AppNM = Me.Text
        confirm.apptp = "Reload TalneVia"
        confirm.ShowDialog()
        ' The answer is STRES.RS, read once the modal dialog has closed; a restart that fails is
        ' only logged, with no message to the user.
        If STRES.RS = True Then
            Try
                Application.Restart()
            Catch ex As Exception
                OngoingThing.log("[Reload F1] Unable to restart TalneVia: " & ex.Message.ToString)
            End Try
        End If
        ' STRES is closed whether the reload was confirmed, declined or failed.
        STRES.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
