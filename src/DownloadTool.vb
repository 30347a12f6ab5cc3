''' <summary>
''' Download Tool: downloads the URL in TextBox1 to the file named in TextBox2.
''' </summary>
Public Class DownloadTool

    Private Sub DownloadTool_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Opacity = Form1.appopacit
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' An existing destination file is not overwritten: the download fails instead.
            My.Computer.Network.DownloadFile(TextBox1.Text, TextBox2.Text)
            OngoingThing.log("[Download Tool] Downloaded " & TextBox1.Text & " to " & TextBox2.Text)
            Dim resultBox As New successbox
            resultBox.Label2.Text = "Downloaded " & TextBox1.Text & Environment.NewLine & "to " & TextBox2.Text
            resultBox.ShowDialog()
        Catch ex As Exception
            OngoingThing.log("[Download Tool] Unable to download " & TextBox1.Text & " to " & TextBox2.Text & ": " & ex.Message.ToString)
            MsgBox("Unable to download: " & ex.Message.ToString, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
