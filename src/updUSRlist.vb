''' <summary>
''' Shown by tasklistz.preinit when c:\cgui\CGSYSPROC.gui is missing. Update writes the list of
''' Windows system processes (My.Resources.CGSYSPROC) there, as the task manager's own "Update
''' UserProcessiz System File" item does; the next task manager then finds it.
''' </summary>
Public Class updUSRlist

    Private Sub updUSRlist_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Opacity = Form1.appopacit
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            My.Computer.FileSystem.WriteAllText("c:\cgui\CGSYSPROC.gui", My.Resources.CGSYSPROC, False)
            MsgBox("Update complete. Please reload task manager for changes to take effect.", MsgBoxStyle.Information)
        Catch ex As Exception
            OngoingThing.log("[updUSRlist] Unable to write CGSYSPROC.gui: " & ex.Message.ToString)
            MsgBox("Failed to update UserProcessiz file. It might be in use.", MsgBoxStyle.Critical)
        End Try
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
