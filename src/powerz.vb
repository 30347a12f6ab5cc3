' Placeholder until its issue is done: the members its callers use.
Public Class powerz
    Inherits System.Windows.Forms.Form
End Class
