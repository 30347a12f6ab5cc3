''' <summary>
''' Power: Shut down, Restart and Log off. Each asks through confrestzdrp first, as Exit does,
''' and only Yes starts Windows' shutdown program with that action.
''' </summary>
Public Class powerz

    Private Sub powerz_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Opacity = Form1.appopacit
    End Sub

    ''' <summary>
    ''' The answer comes from STRES.RS, read after the modal confrestzdrp dialog returns, not from
    ''' cnf itself; STRES is shown before the dialog and closed at the end whatever the answer, even
    ''' when shutdown fails to start.
    ''' </summary>
    Private Sub askThenShutdown(ByVal action As String, ByVal arguments As String)
        STRES.Show()
        Dim cnf As New confrestzdrp
        With cnf
            .AppNM = Me.Text.ToString
            .apptp = action
        End With
        cnf.ShowDialog()
        If STRES.RS = True Then
            Try
                ' arguments is /s, /r or /l, depending on the button; a failure to start is logged
                ' and shown, never rethrown.
                Process.Start("shutdown", arguments)
                OngoingThing.log("[Power] Started shutdown " & arguments)
            Catch ex As Exception
                OngoingThing.log("[Power] Unable to start shutdown " & arguments & ": " & ex.Message.ToString)
                ' The button text is lowercased into the message, e.g. "Restart" gives "Unable to
                ' restart: " and the error.
                MsgBox("Unable to " & action.ToLower & ": " & ex.Message.ToString, MsgBoxStyle.Critical)
            End Try
        End If
        STRES.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        askThenShutdown(Button1.Text, "/s")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        askThenShutdown(Button2.Text, "/r")
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        askThenShutdown(Button3.Text, "/l")
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
End Class
