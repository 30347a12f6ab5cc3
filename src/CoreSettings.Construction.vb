' Builds and disposes a Windows Forms settings window, and holds fields for a crash tag and
' message, a toolbar button and a policy file path.
Partial Public Class CoreSettings
    Inherits System.Windows.Forms.Form

    Public UnsignedAppCrashTag As String = "F1 runtime Application"
    Public unsignedAppCrashLog As String = "An error occurred but the exception was not received."
    Dim alas As New ToolStripButton
    Dim policypath_sowarn As String = "C:\sccwgui\Programs\sowarn\policy.cgui"
    Dim storedupdate5 As String = "nothing"

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally runs the base Form disposal even when disposing components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then components.Dispose()
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
