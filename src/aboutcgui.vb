''' <summary>
''' Product information: the name and version of TalneVia (Form1.appname, Form1.appver).
''' </summary>
Public Class aboutcgui

    Private Sub aboutcgui_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Opacity = Form1.appopacit
        Label1.Text = Form1.appname.ToString
        Label2.Text = Form1.appver.ToString
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
