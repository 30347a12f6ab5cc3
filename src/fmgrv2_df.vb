''' <summary>
''' Asks before fmgrv2 deletes a file. The caller adds the path to Label2's own text and reads
''' answer once ShowDialog returns: True only when the user answered Yes.
''' </summary>
Public Class fmgrv2_df
    Public answer As Boolean = False

    Private Sub fmgrv2_df_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Opacity = Form1.appopacit
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        answer = True
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        answer = False
        Me.Close()
    End Sub
End Class
