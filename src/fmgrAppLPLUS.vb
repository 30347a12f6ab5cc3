''' <summary>
''' fmgrAppL's "Add an application": a name and the program's path. Add writes the shortcut
''' fmgrAppL lists, "c:\cgui\cspp\" &amp; name &amp; ".AppL", holding just the path.
''' </summary>
Public Class fmgrAppLPLUS

    Private Sub fmgrAppLPLUS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Opacity = Form1.appopacit
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            My.Computer.FileSystem.WriteAllText("c:\cgui\cspp\" & TextBox1.Text & ".AppL", TextBox2.Text, False)
            Me.Close()
        Catch ex As Exception
            OngoingThing.log("[fmgrAppLPLUS] Unable to add " & TextBox1.Text & ": " & ex.Message.ToString)
            MsgBox("Unable to add the application: " & ex.Message.ToString)
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
