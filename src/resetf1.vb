' Placeholder until its issue is done: the members its callers use.
Public Class resetf1
    Inherits System.Windows.Forms.Form
End Class
