''' <summary>
''' Configuration Editor: opens a configuration file by path, edits it and saves it back to the
''' file that was opened.
''' </summary>
Public Class ConfigEditor
    ''' <summary>
    ''' Holds the path of the last file that was read successfully. Save always writes here, even if
    ''' TextBox1 has been edited since, and it stays empty until the first successful open.
    ''' </summary>
    Dim openedpath As String = ""

    Private Sub ConfigEditor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Opacity = Form1.appopacit
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            If My.Computer.FileSystem.FileExists(TextBox1.Text) Then
                TextBox2.Text = My.Computer.FileSystem.ReadAllText(TextBox1.Text)
                ' The path is recorded only after ReadAllText succeeds, so a failed open keeps the
                ' previous save target and the Save button state.
                openedpath = TextBox1.Text
                Button2.Enabled = True
                Me.Text = "Configuration Editor | " & openedpath
            Else
                MsgBox(TextBox1.Text & Environment.NewLine & fileNotExist, MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            OngoingThing.log("[Configuration Editor] Unable to open " & TextBox1.Text & ": " & ex.Message.ToString)
            MsgBox("Unable to open the file: " & ex.Message.ToString, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            ' With append False the file's whole content is replaced by the text box, and the
            ' target is openedpath, not TextBox1.
            My.Computer.FileSystem.WriteAllText(openedpath, TextBox2.Text, False)
            OngoingThing.log("[Configuration Editor] Saved " & openedpath)
            Dim resultBox As New successbox
            resultBox.Label2.Text = "Saved " & openedpath
            resultBox.ShowDialog()
        Catch ex As Exception
            OngoingThing.log("[Configuration Editor] Unable to save " & openedpath & ": " & ex.Message.ToString)
            MsgBox("Unable to save the file: " & ex.Message.ToString, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
End Class
