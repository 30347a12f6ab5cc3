''' <summary>
''' MD5 This: shows the MD5 of the file named in TextBox1 (modularity.eMD5this).
''' </summary>
Public Class MD5_This

    Private Sub MD5_This_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Opacity = Form1.appopacit
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' eMD5this gives the hash as a string, or False when the file can't be read.
        Dim hash As Object = eMD5this(TextBox1.Text)
        If TypeOf hash Is String Then
            TextBox2.Text = hash
        Else
            TextBox2.Text = ""
            OngoingThing.log("[MD5 This] Unable to read " & TextBox1.Text)
            MsgBox("Unable to read the file " & TextBox1.Text & Environment.NewLine & fileNotExist, MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
