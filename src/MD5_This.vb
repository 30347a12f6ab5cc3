' Placeholder until its issue is done: the members its callers use.
Public Class MD5_This
    Inherits System.Windows.Forms.Form
End Class
