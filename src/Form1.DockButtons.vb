' Backs the main form's dock toolbar and menu: opens a CheckOnline window, starts the application
' monitor once, recolours the launcher text while its menu is open, and releases the form's
' components on dispose.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Private Sub ToolStripMenuItem9_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem9.Click
        ' Each click creates a new CheckOnline, so repeated clicks open separate windows.
        With New CheckOnline
            .TopMost = False
            .Show()
            .BringToFront()
        End With
    End Sub

    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs) Handles ToolStripButton4.Click
        log("Attempting to start application monitor....")
        showAppsOnTaskbar = True
        ForceUpdateProcs()
        ' Disposing the button removes it, so the monitor can be started only once from here.
        ToolStripButton4.Dispose()
    End Sub

    Private Sub avmondock_Click(sender As Object, e As EventArgs) Handles avmondock.Click
    End Sub

    Private Sub applauncher_DropDownOpened(sender As Object, e As EventArgs) Handles applauncher.DropDownOpened
        ' The text is black while the menu is open and white again once it closes.
        applauncher.ForeColor = Color.Black
    End Sub

    Private Sub applauncher_DropDownClosed(sender As Object, e As EventArgs) Handles applauncher.DropDownClosed
        applauncher.ForeColor = Color.White
    End Sub

    Private Sub thememgrdock_Click(sender As Object, e As EventArgs) Handles thememgrdock.Click

    End Sub

    Private Sub SystemLogToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SystemLogToolStripMenuItem.Click
        OngoingThing.Show()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Inside Finally, the base cleanup still runs if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
