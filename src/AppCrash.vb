''' <summary>
''' Crash report. Tag holds the name of the application that failed and TextBox1 the details.
''' When allowUnblock is set, Unblock removes the download mark of unblockpath.
''' </summary>
Public Class AppCrash
    Public allowUnblock As Boolean = False
    Public unblockpath As String = ""

    Private Sub AppCrash_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Opacity = Form1.appopacit
        Label1.Text = Label1.Text.Replace("APPNAME", Convert.ToString(Me.Tag))
        Button2.Visible = allowUnblock
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' The mark is the file's Zone.Identifier stream; without it Modularity can load the file.
        Try
            System.IO.File.Delete(unblockpath & ":Zone.Identifier")
            Button2.Enabled = False
            OngoingThing.log("[AppCrash] Unblocked " & unblockpath)
        Catch ex As Exception
            OngoingThing.log("[AppCrash] Unable to unblock " & unblockpath & ": " & ex.Message.ToString)
            MsgBox("Unable to unblock the file: " & ex.Message.ToString, MsgBoxStyle.Critical)
        End Try
    End Sub
End Class
