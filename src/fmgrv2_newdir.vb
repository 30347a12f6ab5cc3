' Placeholder until its issue is done: the members its callers use.
Public Class fmgrv2_newdir
    Inherits System.Windows.Forms.Form
    Public gotnm As String = "declined"
    Friend WithEvents Label1 As New Label
    Friend WithEvents Label2 As New Label
    Friend WithEvents TextBox1 As New TextBox
End Class
