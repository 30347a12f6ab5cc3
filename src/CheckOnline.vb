''' <summary>
''' The online updater, the user's own check: on opening it asks the update server for the latest
''' build (Form1.grabupdate, without the automatic service's policy or ping), shows it and whether
''' it differs from the running program. Install starts the updater that the check downloaded.
''' </summary>
Public Class CheckOnline
    Private Const updater As String = "c:\sccwgui\programs\OnlineUpdates\CGUIAUPD32.exe"

    Private Sub CheckOnline_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Opacity = Form1.appopacit
    End Sub

    Private Sub CheckOnline_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Me.Refresh()
        Try
            ' The build and result of an earlier check must not count for this one.
            Form1.UPDresult = False
            Form1.latestbuild = Nothing
            Dim available As Boolean = Form1.grabupdate(False)
            If String.IsNullOrEmpty(Form1.latestbuild) Then
                Label3.Text = "Unable to check for updates. Please check your internet connection and try again."
            Else
                Label2.Text = "TalneVia " & Form1.latestversion & " build " & Form1.latestbuild & " (" & Form1.latestdate & ")"
                Label3.Text = If(available, "An update is available.", "You're up to date.")
                Button1.Enabled = available
            End If
        Catch ex As Exception
            OngoingThing.log("[CheckOnline] Unable to check for updates: " & ex.Message.ToString)
            Label3.Text = "Unable to check for updates. Please check your internet connection and try again."
        End Try
        Form1.log("[CheckOnline] " & Label2.Text & " " & Label3.Text)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Process.Start(updater)
            Label3.Text = "The updater has been started."
        Catch ex As Exception
            OngoingThing.log("[CheckOnline] Unable to start the updater " & updater & ": " & ex.Message.ToString)
            Label3.Text = "Unable to start the updater: " & ex.Message.ToString
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
