' Placeholder until its issue is done: the members its callers use.
Public Class fmgrv2_df
    Inherits System.Windows.Forms.Form
    Public a2t As Boolean = False
    Friend WithEvents Label2 As New Label
End Class
