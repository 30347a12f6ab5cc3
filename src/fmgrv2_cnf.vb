' Placeholder until its issue is done: the members its callers use.
Public Class fmgrv2_cnf
    Inherits System.Windows.Forms.Form
    Public a2t As String = ""
    Friend WithEvents TextBox1 As New TextBox
    Friend WithEvents TextBox2 As New TextBox
End Class
